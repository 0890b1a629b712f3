''' <summary>
''' Shared Windows Forms helpers that turn numbers into coloured text-box contents, validate typed
''' entries with an optional message box, pad or cut strings, split paths, sort list boxes and round
''' half away from zero. FillNumberTextBox relies on GetBackColor, so every filled box follows one
''' scheme: green for positive, red for negative, gray when requested. The object helpers all use
''' BinaryFormatter: CloneObject and CompareObjectSame work through memory streams, SaveObjectFile
''' and LoadObjectFile work through files, and loading resolves types through OwnTypesBinder.
''' GetFileName depends on GetPath returning Nothing when no separator exists.
''' </summary>
Public Class ACCalcSharedClass

    Public Shared Function GetBackColor(ByVal num As Double, Optional ByVal usegray As Boolean = False) As Color

        ' The gray flag overrides the sign, so even a zero value gets gray here.
        If usegray = True Then
            Return System.Drawing.Color.FromArgb(192, 192, 192)

        ElseIf num < 0 Then
            Return System.Drawing.Color.FromArgb(255, 192, 192)

        ElseIf num > 0 Then
            Return System.Drawing.Color.FromArgb(192, 255, 192)

        Else
            ' Zero without gray gives an empty Color, which leaves the control on its default
            ' background.
            Return Nothing
        End If

    End Function

    Public Shared Sub FillNumberTextBox(ByRef box As TextBox, ByVal val As Double, ByVal nfixed As Integer, ByVal percent As Boolean, Optional ByVal useval As Boolean = True, Optional ByVal usegray As Boolean = False)

        ' A zero value or useval False blanks the box, so zero is shown as empty text rather than
        ' "0".
        If val <> 0 And useval = True Then
            If percent = True Then
                ' The value is scaled before rounding, so 0.1234 with nfixed 1 becomes 12.3 and
                ' shows "12.3%".
                box.Text = Math.Round(val * 100, nfixed) & "%"

            Else
                box.Text = Math.Round(val, nfixed)
            End If

            box.BackColor = GetBackColor(val, usegray)
        Else
            box.Text = ""
            box.BackColor = Nothing
        End If


    End Sub


    ''' <summary>
    ''' The indexed control classes add two numeric fields, Index and Index2, holding whatever
    ''' values callers assign; this class only reads them when copying text boxes.
    ''' </summary>
    Public Class IndexedTextBox
        Inherits TextBox
        Public Index As Double
        Public Index2 As Double

    End Class
    Public Class IndexedCheckBox
        Inherits CheckBox
        Public Index As Double
        Public Index2 As Double

    End Class

    Public Class IndexedComboBox
        Inherits ComboBox
        Public Index As Double
        Public Index2 As Double

    End Class
    Public Class IndexedLabel
        Inherits Label
        Public Index As Double
        Public Index2 As Double

    End Class
    Public Class IndexedButton
        Inherits Button
        Public Index As Double
        Public Index2 As Double

    End Class

    Public Shared Sub CopyIndexedTextBoxContents(ByRef originalBox As IndexedTextBox, ByVal destinationBox As IndexedTextBox)
        destinationBox.Index = originalBox.Index
        destinationBox.Index2 = originalBox.Index2
        destinationBox.Text = originalBox.Text
        destinationBox.BackColor = originalBox.BackColor

    End Sub

    Public Shared Function CheckValidInteger(ByVal entry As String, ByVal minnum As Long, ByVal maxnum As Long, ByVal showMessage As Boolean) As Boolean

        Dim checker As Boolean = True

        If IsNumeric(entry) = True Then
            ' The range test and the whole-number test run separately, and either one can clear
            ' checker.
            If CDbl(entry) >= minnum And CDbl(entry) <= maxnum Then

            Else
                checker = False
            End If

            ' A fractional entry such as "3.5" differs from Int of itself, which is 3, so it is
            ' rejected even when it lies in range.
            If entry <> Int(entry) Then
                checker = False
            End If

        Else
            checker = False

        End If

        ' The message names the limits as given, so callers pass the same bounds they enforce.
        If checker = False And showMessage = True Then
            MsgBox("Please enter an integer between " & minnum & " and " & maxnum & ".")
        End If

        Return checker

    End Function

    Public Shared Function CheckValidDecimal(ByVal entry As String, ByVal minnum As Double, ByVal maxnum As Double, ByVal showMessage As Boolean) As Boolean

        Dim checker As Boolean = True

        If IsNumeric(entry) = True Then
            If CDbl(entry) >= minnum And CDbl(entry) <= maxnum Then

            Else
                checker = False
            End If


        Else
            checker = False

        End If

        If checker = False And showMessage = True Then
            MsgBox("Please enter an value between " & minnum & " and " & maxnum & ".")
        End If

        Return checker

    End Function

    Shared Function ValidCardString(ByVal cardString As String) As Boolean

        Dim checker As Boolean = True
        Dim cnt As Integer
        Dim curAsc As String

        ' An empty string skips the loop and returns True.
        For cnt = 0 To cardString.Length - 1
            curAsc = cardString.Chars(cnt)

            Select Case curAsc
                ' Only A, T, the digits 0 to 9 and lower-case a and t are accepted; any other
                ' character fails the whole string.
                Case "A", "a", "1", "2", "3", "4", "5", "6", "7", "8", "9", "T", "t", "0"

                Case Else
                    checker = False
            End Select

        Next

        Return checker

    End Function

    Shared Function CloneObject(ByVal originalObject As Object)

        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim savedObject As Object
        Dim mstream As New System.IO.MemoryStream

        formatter.Serialize(mstream, originalObject)

        ' The stream must be rewound after Serialize, or Deserialize would start reading at the
        ' end.
        mstream.Position = 0

        ' Deserializing builds new objects, so the result is a deep copy and shares no references
        ' with the original.
        savedObject = formatter.Deserialize(mstream)

        mstream.Close()

        Return savedObject

    End Function

    Shared Sub SaveObjectFile(ByVal fileName As String, ByVal saveObject As Object)

        Dim fileStream As New System.IO.FileStream(fileName, IO.FileMode.Create)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter

        Try
            formatter.Serialize(fileStream, saveObject)

        Finally
            fileStream.Close()

        End Try

    End Sub

    Shared Function LoadObjectFile(ByVal fileName As String) As Object

        Dim fileStream As New System.IO.FileStream(fileName, IO.FileMode.Open)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' The binder must be set before Deserialize so that every type named in the file is
        ' resolved through it.
        formatter.Binder = New OwnTypesBinder

        Try
            Return formatter.Deserialize(fileStream)

        Finally
            fileStream.Close()

        End Try

    End Function

    ''' <summary>
    ''' Lets a file build only the program's own classes, whatever assembly version it names.
    ''' </summary>
    Class OwnTypesBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            ' The assemblyName argument is ignored; typeName is looked up only in the assembly
            ' that declares OwnTypesBinder.
            Dim ownType As Type = GetType(OwnTypesBinder).Assembly.GetType(typeName)
            If ownType Is Nothing Then Throw New System.Runtime.Serialization.SerializationException("Not a type of this program: " & typeName)
            Return ownType
        End Function
    End Class

    Shared Function CompareObjectSame(ByVal Object1 As Object, ByVal Object2 As Object) As Boolean

        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim S1 As New System.IO.MemoryStream
        Dim S2 As New System.IO.MemoryStream
        Dim b1 As Byte
        Dim b2 As Byte
        Dim compareBool As Boolean = True
        Dim cnt As Long

        formatter.Serialize(S1, Object1)
        formatter.Serialize(S2, Object2)

        ' Streams of different length cannot match, so the byte loop runs only when the lengths
        ' are equal, and it stops at the first differing byte.
        If S1.Length = S2.Length Then
            S1.Position = 0
            S2.Position = 0

            For cnt = 0 To S1.Length - 1
                b1 = S1.ReadByte
                b2 = S2.ReadByte

                If b1 <> b2 Then
                    compareBool = False
                    Exit For
                End If


            Next

        Else
            compareBool = False
        End If

        S1.Close()
        S2.Close()

        Return compareBool

    End Function



    Shared Function GetPath(ByVal Full As String) As String 'From Full Path
        If Full <> "" Then
            Dim cnt As Integer
            ' The scan runs backwards, so the last slash or backslash marks the end of the folder
            ' part, and the result always ends in a backslash.
            For cnt = Full.Length - 1 To 0 Step -1
                If Full.Substring(cnt, 1) = "\" Or Full.Substring(cnt, 1) = "/" Then
                    Return Full.Substring(0, cnt) & "\"
                End If
            Next
        Else
            ' An empty path returns "", while a path with no separator falls out of the loop and
            ' returns Nothing; GetFileName treats both alike.
            Return ""
        End If
    End Function

    Shared Function GetFileName(ByVal Full As String) As String
        If GetPath(Full) = Nothing Then
            Return Full
        Else
            ' The returned path has a backslash appended, so its length equals the prefix up to
            ' and including the separator.
            Return Full.Substring(GetPath(Full).Length)
        End If


    End Function

    Public Shared Function SetStringSize(ByVal oldString As String, Optional ByVal minLength As Integer = 0, Optional ByVal maxLength As Integer = 0, Optional ByVal alignType As StringAlignment = StringAlignment.Far) As String
        Dim cnt As Integer
        Dim firstTab As Integer
        Dim newString As String

        ' Truncation is tested before padding, and a maxLength of 0 means no upper limit.
        If oldString = "" Then
            newString = ""
            For cnt = 1 To minLength
                newString &= " "

            Next
        ElseIf (oldString.Length > maxLength) And (maxLength <> 0) Then
            newString = oldString.Substring(0, maxLength)

        ElseIf oldString.Length < minLength Then
            newString = oldString
            If alignType = StringAlignment.Center Then
                ' For "ab" with minLength 5, firstTab is Int(3 / 2) = 1, so one space goes before
                ' and two go after, giving " ab  ".
                firstTab = Int((minLength - oldString.Length) / 2)

                For cnt = 1 To firstTab
                    newString = " " & newString
                Next
                For cnt = 1 To minLength - oldString.Length - firstTab
                    newString &= " "
                Next
            Else
                For cnt = 1 To minLength - oldString.Length
                    ' Far adds spaces in front, which right-aligns the text; Near adds them
                    ' behind.
                    If alignType = StringAlignment.Far Then
                        newString = " " & newString
                    Else
                        newString &= " "
                    End If

                Next
            End If

        Else
            newString = oldString
        End If

        Return newString

    End Function

    Public Shared Sub SortListBox(ByRef listBox As ListBox, Optional ByVal ignoreFirstChar As String = "")

        Dim cnt1 As Integer
        Dim cnt2 As Integer
        Dim minString As String
        Dim newString As String


        ' Only the first character of ignoreFirstChar is used as the prefix to skip when
        ' comparing.
        If ignoreFirstChar <> "" Then ignoreFirstChar = ignoreFirstChar.Substring(0, 1)

        For cnt1 = 0 To listBox.Items.Count - 1
            If ignoreFirstChar = "" Then
                minString = listBox.Items(cnt1)
            Else
                newString = listBox.Items(cnt1)

                ' The sort key drops a leading prefix character, but the stored item keeps it.
                If newString.Substring(0, 1) = ignoreFirstChar Then
                    minString = newString.Substring(1)
                Else
                    minString = listBox.Items(cnt1)
                End If

            End If

            For cnt2 = cnt1 + 1 To listBox.Items.Count - 1
                If ignoreFirstChar = "" Then
                    newString = listBox.Items(cnt2)
                Else
                    newString = listBox.Items(cnt2)

                    If newString.Substring(0, 1) = ignoreFirstChar Then
                        newString = newString.Substring(1)
                    Else
                        newString = listBox.Items(cnt2)
                    End If
                End If

                ' Each smaller item is swapped straight into position cnt1, and minString follows
                ' it, so after the inner loop position cnt1 holds the smallest remaining key.
                If newString.CompareTo(minString) < 0 Then
                    minString = newString

                    newString = listBox.Items(cnt2)
                    listBox.Items(cnt2) = listBox.Items(cnt1)
                    listBox.Items(cnt1) = newString

                End If

            Next

        Next

    End Sub

    Public Shared Function RoundCommon(ByVal val As Decimal, Optional ByVal digits As Integer = 0) As Decimal

        Dim tempflag As Integer
        Dim RoundedNumber As Decimal
        Dim RoundingDigit As Decimal

        tempflag = Math.Sign(val)

        ' The value is scaled so the digit to keep becomes the units digit; digits 2 gives 100.
        RoundingDigit = CType(10 ^ digits, Decimal)

        ' Adding 0.5 to the absolute value and flooring rounds half away from zero: -2.345 with
        ' digits 2 gives 234.5 + 0.5 = 235, then -235 / 100 = -2.35.
        RoundedNumber = Math.Floor(CDbl(Math.Abs(val) * RoundingDigit + 0.5D))

        Return ((tempflag * RoundedNumber) / RoundingDigit)

    End Function


End Class
