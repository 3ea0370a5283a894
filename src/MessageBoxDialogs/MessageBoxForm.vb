' One shared dialog form whose buttons, spread over table layout panels, each set one DialogResult
' value. HideLayoutPanels hides the top-level panels of that shared instance.
Namespace MessageBoxDialogs
Partial Friend Class MessageBoxForm
	''' <summary>
	''' Created once when the class is first used; shown code makes no other instance, so state left
	''' from one showing carries into the next.
	''' </summary>
	Friend Shared Instance As New MessageBoxForm
#Region " Button Handlers "
	Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkOnlyOkButton.Click, OkCancelOkButton.Click
		' On a form shown with ShowDialog, setting DialogResult closes it and ShowDialog returns
		' this value.
		Me.DialogResult = System.Windows.Forms.DialogResult.OK
	End Sub

	Private Sub AbortButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abort1.Click
		Me.DialogResult = System.Windows.Forms.DialogResult.Abort
	End Sub

	Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cansel1.Click, Cansel2.Click, Cansel3.Click
		Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
	End Sub
	Private Sub IgnoreButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ignore1.Click
		Me.DialogResult = System.Windows.Forms.DialogResult.Ignore
	End Sub
	Private Sub NoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesNoCancelNoButton.Click, YesNoNoButton.Click
		Me.DialogResult = System.Windows.Forms.DialogResult.No
	End Sub
	Private Sub RetryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Retry1.Click, Retry2.Click
		Me.DialogResult = System.Windows.Forms.DialogResult.Retry
	End Sub

	Private Sub YesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Yes1.Click, Yes2.Click
		Me.DialogResult = System.Windows.Forms.DialogResult.Yes
	End Sub

	Friend Shared Sub HideLayoutPanels()
		' Only direct children are checked, so nested panels stay visible.
		For Each ctrl As System.Windows.Forms.Control In Instance.Controls
			If TypeOf ctrl Is System.Windows.Forms.TableLayoutPanel Then
				ctrl.Hide()
			End If
		Next
	End Sub
#End Region
	''' <summary>
	''' Private, so other code reaches the form through Instance.
	''' </summary>
	Private Sub New()
		Me.InitializeComponent()
	End Sub
End Class
End Namespace
