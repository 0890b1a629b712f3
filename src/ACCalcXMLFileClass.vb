Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO

Public Class ACCalcXMLFileClass


    Shared Sub XMLSaveACCalcCharSetFile(ByVal fileName As String, ByVal saveObject As Object)

        Dim writer As StreamWriter = File.CreateText(fileName)

        Try
            ' The serializer is built for ACCalcCharSetClass, so saveObject must be that type.
            Dim serializer As New XmlSerializer(GetType(ACCalcCharSetClass))
            serializer.Serialize(writer, saveObject)

        Finally
            writer.Close()

        End Try

    End Sub

    Shared Sub XMLLoadACCalcCharSetFile(ByVal fileName As String, ByRef loadObject As Object)
        Dim fs As New FileStream(fileName, FileMode.Open)
        Dim serializer As New XmlSerializer(GetType(ACCalcCharSetClass))

        Try
            Dim settings As New XmlReaderSettings
            ' DTDs are rejected and, with no resolver, no external entities or files are fetched
            ' while reading.
            settings.DtdProcessing = DtdProcessing.Prohibit
            settings.XmlResolver = Nothing
            Dim reader As XmlReader = XmlReader.Create(fs, settings)

            ' The result reaches the caller through the ByRef parameter, and the cast fixes its
            ' type as ACCalcCharSetClass.
            loadObject = CType(serializer.Deserialize(reader), ACCalcCharSetClass)

        Finally
            fs.Close()

        End Try

    End Sub
End Class
