Namespace MessageBoxDialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageBoxForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AbortRetryIgnore_p = New System.Windows.Forms.TableLayoutPanel()
        Me.Abort1 = New System.Windows.Forms.Button()
        Me.Retry2 = New System.Windows.Forms.Button()
        Me.Ignore1 = New System.Windows.Forms.Button()
        Me.OkCansel_P = New System.Windows.Forms.TableLayoutPanel()
        Me.Cansel3 = New System.Windows.Forms.Button()
        Me.OkCancelOkButton = New System.Windows.Forms.Button()
        Me.OkOnly_P = New System.Windows.Forms.TableLayoutPanel()
        Me.OkOnlyOkButton = New System.Windows.Forms.Button()
        Me.RetryCancel_P = New System.Windows.Forms.TableLayoutPanel()
        Me.Cansel2 = New System.Windows.Forms.Button()
        Me.Retry1 = New System.Windows.Forms.Button()
        Me.YesNo_P = New System.Windows.Forms.TableLayoutPanel()
        Me.YesNoNoButton = New System.Windows.Forms.Button()
        Me.Yes2 = New System.Windows.Forms.Button()
        Me.YesNoCansel_P = New System.Windows.Forms.TableLayoutPanel()
        Me.Yes1 = New System.Windows.Forms.Button()
        Me.YesNoCancelNoButton = New System.Windows.Forms.Button()
        Me.Cansel1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.AbortRetryIgnore_p.SuspendLayout()
        Me.OkCansel_P.SuspendLayout()
        Me.OkOnly_P.SuspendLayout()
        Me.RetryCancel_P.SuspendLayout()
        Me.YesNo_P.SuspendLayout()
        Me.YesNoCansel_P.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AbortRetryIgnore_p
        '
        Me.AbortRetryIgnore_p.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.AbortRetryIgnore_p.ColumnCount = 3
        Me.AbortRetryIgnore_p.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.AbortRetryIgnore_p.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.AbortRetryIgnore_p.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.AbortRetryIgnore_p.Controls.Add(Me.Abort1, 2, 0)
        Me.AbortRetryIgnore_p.Controls.Add(Me.Retry2, 1, 0)
        Me.AbortRetryIgnore_p.Controls.Add(Me.Ignore1, 0, 0)
        Me.AbortRetryIgnore_p.Location = New System.Drawing.Point(28, 65)
        Me.AbortRetryIgnore_p.Name = "AbortRetryIgnore_p"
        Me.AbortRetryIgnore_p.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AbortRetryIgnore_p.RowCount = 1
        Me.AbortRetryIgnore_p.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.AbortRetryIgnore_p.Size = New System.Drawing.Size(268, 44)
        Me.AbortRetryIgnore_p.TabIndex = 0
        '
        'Abort1
        '
        Me.Abort1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Abort1.Location = New System.Drawing.Point(181, 10)
        Me.Abort1.Name = "Abort1"
        Me.Abort1.Size = New System.Drawing.Size(83, 23)
        Me.Abort1.TabIndex = 0
        Me.Abort1.Text = "Abort"
        Me.Abort1.UseVisualStyleBackColor = True
        '
        'Retry2
        '
        Me.Retry2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Retry2.Location = New System.Drawing.Point(92, 10)
        Me.Retry2.Name = "Retry2"
        Me.Retry2.Size = New System.Drawing.Size(83, 23)
        Me.Retry2.TabIndex = 0
        Me.Retry2.Text = "Retry"
        Me.Retry2.UseVisualStyleBackColor = True
        '
        'Ignore1
        '
        Me.Ignore1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Ignore1.Location = New System.Drawing.Point(3, 10)
        Me.Ignore1.Name = "Ignore1"
        Me.Ignore1.Size = New System.Drawing.Size(83, 23)
        Me.Ignore1.TabIndex = 0
        Me.Ignore1.Text = "Ignore"
        Me.Ignore1.UseVisualStyleBackColor = True
        '
        'OkCansel_P
        '
        Me.OkCansel_P.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.OkCansel_P.ColumnCount = 2
        Me.OkCansel_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.OkCansel_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.OkCansel_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.OkCansel_P.Controls.Add(Me.Cansel3, 0, 0)
        Me.OkCansel_P.Controls.Add(Me.OkCancelOkButton, 1, 0)
        Me.OkCansel_P.Location = New System.Drawing.Point(73, 65)
        Me.OkCansel_P.Name = "OkCansel_P"
        Me.OkCansel_P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OkCansel_P.RowCount = 1
        Me.OkCansel_P.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.OkCansel_P.Size = New System.Drawing.Size(180, 44)
        Me.OkCansel_P.TabIndex = 0
        '
        'Cansel3
        '
        Me.Cansel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cansel3.Location = New System.Drawing.Point(3, 10)
        Me.Cansel3.Name = "Cansel3"
        Me.Cansel3.Size = New System.Drawing.Size(83, 23)
        Me.Cansel3.TabIndex = 0
        Me.Cansel3.Text = "Cancel"
        Me.Cansel3.UseVisualStyleBackColor = True
        '
        'OkCancelOkButton
        '
        Me.OkCancelOkButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OkCancelOkButton.Location = New System.Drawing.Point(93, 10)
        Me.OkCancelOkButton.Name = "Ok1"
        Me.OkCancelOkButton.Size = New System.Drawing.Size(83, 23)
        Me.OkCancelOkButton.TabIndex = 0
        Me.OkCancelOkButton.Text = "Ok"
        Me.OkCancelOkButton.UseVisualStyleBackColor = True
        '
        'OkOnly_P
        '
        Me.OkOnly_P.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.OkOnly_P.ColumnCount = 1
        Me.OkOnly_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.OkOnly_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.OkOnly_P.Controls.Add(Me.OkOnlyOkButton, 0, 0)
        Me.OkOnly_P.Location = New System.Drawing.Point(119, 65)
        Me.OkOnly_P.Name = "OkOnly_P"
        Me.OkOnly_P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OkOnly_P.RowCount = 1
        Me.OkOnly_P.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.OkOnly_P.Size = New System.Drawing.Size(91, 44)
        Me.OkOnly_P.TabIndex = 0
        '
        'OkOnlyOkButton
        '
        Me.OkOnlyOkButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OkOnlyOkButton.Location = New System.Drawing.Point(4, 10)
        Me.OkOnlyOkButton.Name = "Ok2"
        Me.OkOnlyOkButton.Size = New System.Drawing.Size(83, 23)
        Me.OkOnlyOkButton.TabIndex = 0
        Me.OkOnlyOkButton.Text = "Ok"
        Me.OkOnlyOkButton.UseVisualStyleBackColor = True
        '
        'RetryCancel_P
        '
        Me.RetryCancel_P.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.RetryCancel_P.ColumnCount = 2
        Me.RetryCancel_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.RetryCancel_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.RetryCancel_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.RetryCancel_P.Controls.Add(Me.Cansel2, 0, 0)
        Me.RetryCancel_P.Controls.Add(Me.Retry1, 1, 0)
        Me.RetryCancel_P.Location = New System.Drawing.Point(73, 65)
        Me.RetryCancel_P.Name = "RetryCancel_P"
        Me.RetryCancel_P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RetryCancel_P.RowCount = 1
        Me.RetryCancel_P.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RetryCancel_P.Size = New System.Drawing.Size(180, 44)
        Me.RetryCancel_P.TabIndex = 0
        '
        'Cansel2
        '
        Me.Cansel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cansel2.Location = New System.Drawing.Point(3, 10)
        Me.Cansel2.Name = "Cansel2"
        Me.Cansel2.Size = New System.Drawing.Size(83, 23)
        Me.Cansel2.TabIndex = 0
        Me.Cansel2.Text = "Cancel"
        Me.Cansel2.UseVisualStyleBackColor = True
        '
        'Retry1
        '
        Me.Retry1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Retry1.Location = New System.Drawing.Point(93, 10)
        Me.Retry1.Name = "Retry1"
        Me.Retry1.Size = New System.Drawing.Size(83, 23)
        Me.Retry1.TabIndex = 0
        Me.Retry1.Text = "Retry"
        Me.Retry1.UseVisualStyleBackColor = True
        '
        'YesNo_P
        '
        Me.YesNo_P.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.YesNo_P.ColumnCount = 2
        Me.YesNo_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.YesNo_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.YesNo_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.YesNo_P.Controls.Add(Me.YesNoNoButton, 0, 0)
        Me.YesNo_P.Controls.Add(Me.Yes2, 1, 0)
        Me.YesNo_P.Location = New System.Drawing.Point(73, 65)
        Me.YesNo_P.Name = "YesNo_P"
        Me.YesNo_P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YesNo_P.RowCount = 1
        Me.YesNo_P.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.YesNo_P.Size = New System.Drawing.Size(180, 44)
        Me.YesNo_P.TabIndex = 0
        '
        'YesNoNoButton
        '
        Me.YesNoNoButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.YesNoNoButton.Location = New System.Drawing.Point(3, 10)
        Me.YesNoNoButton.Name = "No2"
        Me.YesNoNoButton.Size = New System.Drawing.Size(83, 23)
        Me.YesNoNoButton.TabIndex = 0
        Me.YesNoNoButton.Text = "No"
        Me.YesNoNoButton.UseVisualStyleBackColor = True
        '
        'Yes2
        '
        Me.Yes2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Yes2.Location = New System.Drawing.Point(93, 10)
        Me.Yes2.Name = "Yes2"
        Me.Yes2.Size = New System.Drawing.Size(83, 23)
        Me.Yes2.TabIndex = 0
        Me.Yes2.Text = "Yes"
        Me.Yes2.UseVisualStyleBackColor = True
        '
        'YesNoCansel_P
        '
        Me.YesNoCansel_P.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.YesNoCansel_P.ColumnCount = 3
        Me.YesNoCansel_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.YesNoCansel_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.YesNoCansel_P.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.YesNoCansel_P.Controls.Add(Me.Yes1, 2, 0)
        Me.YesNoCansel_P.Controls.Add(Me.YesNoCancelNoButton, 1, 0)
        Me.YesNoCansel_P.Controls.Add(Me.Cansel1, 0, 0)
        Me.YesNoCansel_P.Location = New System.Drawing.Point(29, 65)
        Me.YesNoCansel_P.Name = "YesNoCansel_P"
        Me.YesNoCansel_P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YesNoCansel_P.RowCount = 1
        Me.YesNoCansel_P.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.YesNoCansel_P.Size = New System.Drawing.Size(272, 44)
        Me.YesNoCansel_P.TabIndex = 0
        '
        'Yes1
        '
        Me.Yes1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Yes1.Location = New System.Drawing.Point(184, 10)
        Me.Yes1.Name = "Yes1"
        Me.Yes1.Size = New System.Drawing.Size(83, 23)
        Me.Yes1.TabIndex = 0
        Me.Yes1.Text = "Yes"
        Me.Yes1.UseVisualStyleBackColor = True
        '
        'YesNoCancelNoButton
        '
        Me.YesNoCancelNoButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.YesNoCancelNoButton.Location = New System.Drawing.Point(93, 10)
        Me.YesNoCancelNoButton.Name = "No1"
        Me.YesNoCancelNoButton.Size = New System.Drawing.Size(83, 23)
        Me.YesNoCancelNoButton.TabIndex = 0
        Me.YesNoCancelNoButton.Text = "No"
        Me.YesNoCancelNoButton.UseVisualStyleBackColor = True
        '
        'Cansel1
        '
        Me.Cansel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cansel1.Location = New System.Drawing.Point(3, 10)
        Me.Cansel1.Name = "Cansel1"
        Me.Cansel1.Size = New System.Drawing.Size(83, 23)
        Me.Cansel1.TabIndex = 0
        Me.Cansel1.Text = "Cancel"
        Me.Cansel1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(61, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(14, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(325, 110)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.OkOnly_P)
        Me.Controls.Add(Me.YesNo_P)
        Me.Controls.Add(Me.RetryCancel_P)
        Me.Controls.Add(Me.OkCansel_P)
        Me.Controls.Add(Me.YesNoCansel_P)
        Me.Controls.Add(Me.AbortRetryIgnore_p)
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.TopMost = True
        Me.AbortRetryIgnore_p.ResumeLayout(False)
        Me.OkCansel_P.ResumeLayout(False)
        Me.OkOnly_P.ResumeLayout(False)
        Me.RetryCancel_P.ResumeLayout(False)
        Me.YesNo_P.ResumeLayout(False)
        Me.YesNoCansel_P.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AbortRetryIgnore_p As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Abort1 As System.Windows.Forms.Button
    Friend WithEvents Retry2 As System.Windows.Forms.Button
    Friend WithEvents Ignore1 As System.Windows.Forms.Button
    Friend WithEvents OkCansel_P As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cansel3 As System.Windows.Forms.Button
    Friend WithEvents OkCancelOkButton As System.Windows.Forms.Button
    Friend WithEvents OkOnly_P As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OkOnlyOkButton As System.Windows.Forms.Button
    Friend WithEvents RetryCancel_P As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cansel2 As System.Windows.Forms.Button
    Friend WithEvents Retry1 As System.Windows.Forms.Button
    Friend WithEvents YesNo_P As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents YesNoNoButton As System.Windows.Forms.Button
    Friend WithEvents Yes2 As System.Windows.Forms.Button
    Friend WithEvents YesNoCansel_P As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Yes1 As System.Windows.Forms.Button
    Friend WithEvents YesNoCancelNoButton As System.Windows.Forms.Button
    Friend WithEvents Cansel1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
End Namespace
