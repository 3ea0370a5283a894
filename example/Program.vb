Imports ArabicMessageBox

''' <summary>
''' Shows one message: Example TEXT ICON BUTTONS TITLE, where ICON is an ArbicMsgBoxIcon name or
''' the path of an image file, and prints the name of the button clicked.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim buttons = CType([Enum].Parse(GetType(ArbicMsgBoxButtons), args(2)), ArbicMsgBoxButtons)
        Dim icon As ArbicMsgBoxIcon
        Dim result As DialogResult
        If [Enum].TryParse(args(1), icon) Then
            result = ArabicMsgBox.ShowArbicMessage(args(0), icon, buttons, args(3))
        Else
            result = ArabicMsgBox.ShowArbicMessage(args(0), New Bitmap(args(1)), buttons, args(3))
        End If
        Console.WriteLine(result.ToString())
    End Sub
End Module
