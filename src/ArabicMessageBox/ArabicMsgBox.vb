' Shows a modal message dialog by configuring one shared MessageBoxForm instance and calling
' ShowDialog on it. Both overloads follow the same path: hide the button panels, pick and show
' one, then set the font, text, title and picture. They then size the form from the label's
' preferred size and place the panel at the bottom centre. The chosen panel and icon live in
' shared fields, so each call overwrites what the previous call left on the form.
Imports System
Imports MessageBoxDialogs
Namespace ArabicMessageBox
Public Class ArabicMsgBox
    Private Shared ButtonPanel As Windows.Forms.TableLayoutPanel
    Private Shared ico As Drawing.Icon
    ''' <summary>
    ''' One form is reused by every call, so its label, panels and picture persist between dialogs.
    ''' </summary>
    Private Shared frm As MessageBoxForm = MessageBoxForm.Instance
    Public Shared Function ShowArbicMessage(ByVal Text As String, _
                                            Optional ByVal Icon As ArbicMsgBoxIcon = ArbicMsgBoxIcon.None, _
                                            Optional ByVal Buttons As ArbicMsgBoxButtons = ArbicMsgBoxButtons.OkOnly, _
                                            Optional ByVal Title As String = "", _
                                            Optional ByVal FontName As String = "Tahoma", _
                                            Optional ByVal FontSize As Single = 8, _
                                            Optional ByVal FontStyle As Drawing.FontStyle = Drawing.FontStyle.Regular) As DialogResult
        ' Caps the label so that the 96 and 110 pixel margins added below keep the form within the
        ' screen bounds.
        frm.Label1.MaximumSize = New System.Drawing.Size(My.Computer.Screen.Bounds.Width - 96, My.Computer.Screen.Bounds.Height - 110)

        ' Hides the panel shown by an earlier call, so only the panel selected next is visible.
        MessageBoxForm.HideLayoutPanels()

        ' If Buttons matches no case, ButtonPanel keeps the panel from the previous call.
        Select Case Buttons
            Case ArbicMsgBoxButtons.AbortRetryIgnore
                ButtonPanel = frm.AbortRetryIgnore_p
            Case ArbicMsgBoxButtons.OkCancel
                ButtonPanel = frm.OkCansel_P

            Case ArbicMsgBoxButtons.OkOnly
                ButtonPanel = frm.OkOnly_P
            Case ArbicMsgBoxButtons.RetryCancel
                ButtonPanel = frm.RetryCancel_P
            Case ArbicMsgBoxButtons.YesNo
                ButtonPanel = frm.YesNo_P
            Case ArbicMsgBoxButtons.YesNoCancel
                ButtonPanel = frm.YesNoCansel_P
        End Select

        Select Case Icon
            Case ArbicMsgBoxIcon.Critical
                ico = Drawing.SystemIcons.Error
            Case ArbicMsgBoxIcon.Exclamation
                ico = Drawing.SystemIcons.Exclamation
            Case ArbicMsgBoxIcon.Information
                ico = Drawing.SystemIcons.Information
            Case ArbicMsgBoxIcon.Question
                ico = Drawing.SystemIcons.Question
            Case ArbicMsgBoxIcon.None
                ico = Nothing
        End Select

        ' The starting width is the button panel plus 36 pixels of margin; it is widened below if
        ' the text needs more room.
        frm.Width = ButtonPanel.Width + 36


        Dim oldFont = frm.Label1.Font
        frm.Label1.Font = New Drawing.Font(FontName, FontSize, FontStyle)
        ' Disposes the replaced font unless it is the form's own font, which the label may share,
        ' or the object just assigned.
        If oldFont IsNot frm.Font AndAlso oldFont IsNot frm.Label1.Font Then oldFont.Dispose()
        frm.Label1.Text = Text
        frm.Text = Title
        ButtonPanel.Show()

        ' AutoSize lets the picture box take the system icon's natural size.
        frm.PictureBox1.SizeMode = Windows.Forms.PictureBoxSizeMode.AutoSize
        ' Nothing must clear the picture box, or the previous call's image would stay.
        If ico Is Nothing Then
            frm.PictureBox1.Image = Nothing
        Else
            frm.PictureBox1.Image = ico.ToBitmap()
        End If

        ' For example, a label 400 wide with a 250-wide panel gives 496 > 286, so the form becomes
        ' 496 wide; with a label 150 wide, 246 < 286 and the width stays 286.
        If frm.Label1.PreferredWidth + 96 > ButtonPanel.Width + 36 Then

            frm.Width = frm.Label1.PreferredWidth + 96

        End If
        frm.Height = frm.Label1.PreferredHeight + 110
        ' Centres the panel horizontally and puts its bottom edge one pixel above the client
        ' area's bottom; a client width of 480 and a panel of 250 give X = 115.
        ButtonPanel.Location = New Drawing.Point((frm.ClientSize.Width - ButtonPanel.Width) \ 2, frm.ClientSize.Height - ButtonPanel.Height - 1)


        ' Blocks until the form closes, then returns the form's DialogResult.
        Return frm.ShowDialog()
    End Function
    ''' <summary>
    ''' Works like the overload above, except the caller supplies the picture as a bitmap.
    ''' </summary>
    Public Shared Function ShowArbicMessage(ByVal Text As String, _
                                            ByVal Icon As System.Drawing.Bitmap, _
                                            Optional ByVal Buttons As ArbicMsgBoxButtons = ArbicMsgBoxButtons.OkOnly, _
                                            Optional ByVal Title As String = "", _
                                            Optional ByVal FontName As String = "Tahoma", _
                                            Optional ByVal FontSize As Single = 8, _
                                            Optional ByVal FontStyle As Drawing.FontStyle = Drawing.FontStyle.Regular) As DialogResult

        MessageBoxForm.HideLayoutPanels()
        frm.Label1.MaximumSize = New System.Drawing.Size(My.Computer.Screen.Bounds.Width - 96, My.Computer.Screen.Bounds.Height - 110)

        Select Case Buttons
            Case ArbicMsgBoxButtons.AbortRetryIgnore
                ButtonPanel = frm.AbortRetryIgnore_p
            Case ArbicMsgBoxButtons.OkCancel
                ButtonPanel = frm.OkCansel_P

            Case ArbicMsgBoxButtons.OkOnly
                ButtonPanel = frm.OkOnly_P
            Case ArbicMsgBoxButtons.RetryCancel
                ButtonPanel = frm.RetryCancel_P
            Case ArbicMsgBoxButtons.YesNo
                ButtonPanel = frm.YesNo_P
            Case ArbicMsgBoxButtons.YesNoCancel
                ButtonPanel = frm.YesNoCansel_P
        End Select

        frm.Width = ButtonPanel.Width + 36


        Dim oldFont = frm.Label1.Font
        frm.Label1.Font = New Drawing.Font(FontName, FontSize, FontStyle)
        If oldFont IsNot frm.Font AndAlso oldFont IsNot frm.Label1.Font Then oldFont.Dispose()

        frm.Label1.Text = Text
        frm.Text = Title
        ButtonPanel.Show()

        ' StretchImage scales the caller's bitmap to the picture box's current size instead of
        ' resizing the box.
        frm.PictureBox1.SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage

        frm.PictureBox1.Image = Icon
        If frm.Label1.PreferredWidth + 96 > ButtonPanel.Width + 36 Then

            frm.Width = frm.Label1.PreferredWidth + 96

        End If
        frm.Height = frm.Label1.PreferredHeight + 110
        ButtonPanel.Location = New Drawing.Point((frm.ClientSize.Width - ButtonPanel.Width) \ 2, frm.ClientSize.Height - ButtonPanel.Height - 1)


        Return frm.ShowDialog()

    End Function
End Class
End Namespace
