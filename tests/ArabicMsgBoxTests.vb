Imports ArabicMessageBox
Imports Xunit

''' <summary>
''' Each test shows the real dialog; a Timer, ticking in the dialog's own message loop, reads the
''' shown form and clicks one of its buttons.
''' </summary>
Public Class ArabicMsgBoxTests
    ''' <summary>
    ''' Runs show; once the dialog is up, hands it to look, then clicks the visible button captioned
    ''' caption (or closes the dialog when there is none, or when the click gave no answer) and
    ''' returns what show returned.
    ''' </summary>
    Private Shared Function Answer(show As Func(Of DialogResult), caption As String, Optional look As Action(Of Form) = Nothing) As DialogResult
        Dim failure As Exception = Nothing
        Dim clicked = False
        ' The Timer's Tick handler runs on the message loop that the modal dialog pumps while show
        ' blocks, so it can reach the dialog's controls on their own thread; it checks every 50
        ' ms.
        Dim tick As New Timer With {.Interval = 50}
        AddHandler tick.Tick,
            Sub()
                ' Only a visible open form counts as the dialog, so a hidden form left behind by
                ' an earlier call is skipped.
                Dim shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible)
                If shown Is Nothing Then Return
                ' A form that is still visible on a later tick means the click did not close it,
                ' so closing it here lets show return instead of blocking the test.
                If clicked Then
                    shown.Close()
                    Return
                End If
                ' This is set before look runs, so a look that throws still leads to exactly one
                ' click attempt and no repeated inspection.
                clicked = True
                Try
                    If look IsNot Nothing Then look(shown)
                Catch ex As Exception
                    failure = ex
                End Try
                ' A caption that matches no visible button, such as the empty string, leaves
                ' button as Nothing, so the dialog is simply closed.
                Dim button = Buttons(shown).FirstOrDefault(Function(b) b.Text = caption)
                If button Is Nothing Then shown.Close() Else button.PerformClick()
            End Sub
        tick.Start()
        ' This call blocks until the dialog closes, and the Timer ticks the whole time.
        Dim result = show()
        tick.Dispose()
        ' ExceptionDispatchInfo rethrows the stored exception with its original stack trace, so a
        ' failed assertion inside look is reported where it happened.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return result
    End Function

    Private Shared Function Panels(shown As Form) As TableLayoutPanel()
        ' Hidden panels are dropped, so any panel, and any button inside it, that the dialog has
        ' hidden is ignored by Buttons and by the panel checks.
        Return shown.Controls.OfType(Of TableLayoutPanel)().Where(Function(p) p.Visible).ToArray()
    End Function

    Private Shared Function Buttons(shown As Form) As IEnumerable(Of Button)
        Return Panels(shown).SelectMany(Function(p) p.Controls.OfType(Of Button)())
    End Function

    Private Shared Function Picture(shown As Form) As Image
        ' Single fails the test unless the dialog holds exactly one PictureBox.
        Return shown.Controls.OfType(Of PictureBox)().Single().Image
    End Function

    <Fact>
    Public Sub StandardIconShowsTextAndReturnsTheClickedButton()
        Dim seen As String = Nothing
        Dim image As Image = Nothing
        Dim result = Answer(Function() ArabicMsgBox.ShowArbicMessage("هل تريد الحفظ؟", ArbicMsgBoxIcon.Question, ArbicMsgBoxButtons.YesNoCancel, "حفظ"), "No",
                            Sub(f)
                                ' The form's caption and the single label's text are joined with
                                ' "|", so one assertion checks both the title and the message.
                                seen = f.Text & "|" & f.Controls.OfType(Of Label)().Single().Text
                                image = Picture(f)
                            End Sub)
        Assert.Equal(DialogResult.No, result)
        Assert.Equal("حفظ|هل تريد الحفظ؟", seen)
        Assert.NotNull(image)
    End Sub

    <Fact>
    Public Sub CallersBitmapShowsAndReturnsTheClickedButton()
        Dim bitmap As New Bitmap(20, 20)
        Dim image As Image = Nothing
        Dim result = Answer(Function() ArabicMsgBox.ShowArbicMessage("أعد المحاولة", bitmap, ArbicMsgBoxButtons.RetryCancel), "Retry", Sub(f) image = Picture(f))
        Assert.Equal(DialogResult.Retry, result)
        ' Assert.Same requires the dialog to show the very Bitmap object passed in, not a copy.
        Assert.Same(bitmap, image)
    End Sub

    <Fact>
    Public Sub IconNoneShowsNoImageAfterAnIcon()
        ' A Critical dialog is shown first, so an image left over from it would make the next
        ' dialog's picture non-null.
        Answer(Function() ArabicMsgBox.ShowArbicMessage("خطأ", ArbicMsgBoxIcon.Critical, ArbicMsgBoxButtons.OkCancel), "Ok")
        ' image starts as a real Bitmap, so Assert.Null passes only if look actually ran and read
        ' an empty picture.
        Dim image As Image = New Bitmap(1, 1)
        Answer(Function() ArabicMsgBox.ShowArbicMessage("نص", ArbicMsgBoxIcon.None, ArbicMsgBoxButtons.OkCancel), "Ok", Sub(f) image = Picture(f))
        Assert.Null(image)
    End Sub

    <Fact>
    Public Sub OnlyTheChosenPanelShowsAfterAnotherPanel()
        ' The keys are the panel names as the dialog spells them, and the calls run one after
        ' another, so a panel left visible by the previous call would show up in names.
        Dim shows As New Dictionary(Of String, Func(Of DialogResult)) From {
            {"RetryCancel_P", Function() ArabicMsgBox.ShowArbicMessage("أ", CType(Nothing, Bitmap), ArbicMsgBoxButtons.RetryCancel)},
            {"YesNoCansel_P", Function() ArabicMsgBox.ShowArbicMessage("ب", ArbicMsgBoxIcon.None, ArbicMsgBoxButtons.YesNoCancel)},
            {"OkCansel_P", Function() ArabicMsgBox.ShowArbicMessage("ج", CType(Nothing, Bitmap), ArbicMsgBoxButtons.OkCancel)}}
        For Each pair In shows
            Dim names As String() = Nothing
            ' The empty caption matches no button, so Answer just closes each dialog, and the
            ' result is not checked.
            Answer(pair.Value, "", Sub(f) names = Panels(f).Select(Function(p) p.Name).ToArray())
            Assert.Equal({pair.Key}, names)
        Next
    End Sub

    <Fact>
    Public Sub TextWiderThanThePanelWidensTheForm()
        Dim panelWidth, formWidth, textRight, clientWidth As Integer
        ' Eight repeats of the phrase joined by spaces make one long line, wider than the button
        ' panel.
        Answer(Function() ArabicMsgBox.ShowArbicMessage(String.Join(" ", Enumerable.Repeat("رسالة طويلة", 8)), ArbicMsgBoxIcon.Information, ArbicMsgBoxButtons.OkCancel), "Ok",
               Sub(f)
                   Dim label = f.Controls.OfType(Of Label)().Single()
                   panelWidth = Panels(f).Single().Width
                   formWidth = f.Width
                   textRight = label.Left + label.PreferredWidth
                   clientWidth = f.ClientSize.Width
               End Sub)
        ' For example, a panel 200 pixels wide requires a form wider than 236 pixels.
        Assert.True(formWidth > panelWidth + 36)
        ' The text's right edge is measured as the label's left edge plus its preferred width, so
        ' text that spills past the client area fails.
        Assert.True(textRight <= clientWidth)
    End Sub

    <Fact>
    Public Sub EachButtonShowsAndReturnsItsOwnAnswer()
        ' Each caption list is in alphabetical order to match the sorted captions read from the
        ' dialog.
        Dim sets As New Dictionary(Of ArbicMsgBoxButtons, String()) From {
            {ArbicMsgBoxButtons.AbortRetryIgnore, {"Abort", "Ignore", "Retry"}},
            {ArbicMsgBoxButtons.OkCancel, {"Cancel", "Ok"}},
            {ArbicMsgBoxButtons.OkOnly, {"Ok"}},
            {ArbicMsgBoxButtons.RetryCancel, {"Cancel", "Retry"}},
            {ArbicMsgBoxButtons.YesNo, {"No", "Yes"}},
            {ArbicMsgBoxButtons.YesNoCancel, {"Cancel", "No", "Yes"}}}
        For Each pair In sets
            For Each caption In pair.Value
                Dim captions As String() = Nothing
                Dim result = Answer(Function() ArabicMsgBox.ShowArbicMessage("اختر", ArbicMsgBoxIcon.None, pair.Key), caption,
                                    Sub(f) captions = Buttons(f).Select(Function(b) b.Text).OrderBy(Function(c) c).ToArray())
                Assert.Equal(pair.Value, captions)
                ' The caption is parsed ignoring case, so "Ok" maps to DialogResult.OK.
                Assert.Equal(CType([Enum].Parse(GetType(DialogResult), caption, True), DialogResult), result)
            Next
        Next
    End Sub

    <Fact>
    Public Sub PanelSitsCentredAtTheBottomAfterOtherSizes()
        ' The entries alternate between tall and short text and between different button sets, so
        ' each layout check follows a differently sized dialog.
        Dim shows As (Show As Func(Of DialogResult), Caption As String)() = {
            (Function() ArabicMsgBox.ShowArbicMessage("سطر" & vbLf & "سطر" & vbLf & "سطر" & vbLf & "سطر", ArbicMsgBoxIcon.Information, ArbicMsgBoxButtons.RetryCancel), "Retry"),
            (Function() ArabicMsgBox.ShowArbicMessage("short", CType(Nothing, Bitmap), ArbicMsgBoxButtons.OkOnly), "Ok"),
            (Function() ArabicMsgBox.ShowArbicMessage("سطر" & vbLf & "سطر", ArbicMsgBoxIcon.None, ArbicMsgBoxButtons.YesNo), "Yes"),
            (Function() ArabicMsgBox.ShowArbicMessage("x", CType(Nothing, Bitmap), ArbicMsgBoxButtons.RetryCancel), "Retry"),
            (Function() ArabicMsgBox.ShowArbicMessage("short", ArbicMsgBoxIcon.Question, ArbicMsgBoxButtons.OkOnly), "Ok")}
        For Each entry In shows
            Dim client As Size
            Dim panel As Rectangle
            Dim formWidth As Integer
            Answer(entry.Show, entry.Caption,
                   Sub(f)
                       client = f.ClientSize
                       panel = Panels(f).Single().Bounds
                       formWidth = f.Width
                   End Sub)
            Assert.True(formWidth >= panel.Width + 36)
            ' For example, a client area 150 pixels high needs panel.Bottom equal to 149.
            Assert.Equal(client.Height - 1, panel.Bottom)
            ' The left margin minus the right margin must lie within -1 to 1; for example, a
            ' client 300 wide with Left 50 and Right 251 gives 50 - 49 = 1, which passes.
            Assert.InRange(panel.Left - (client.Width - panel.Right), -1, 1)
        Next
    End Sub
End Class
