Namespace ArabicMessageBox
''' <summary>
''' The screen the dialog opens on: CenterScreen places it on the primary screen.
''' </summary>
Module WindowHost
    ReadOnly Property Screen As System.Windows.Forms.Screen
        Get
            Return System.Windows.Forms.Screen.PrimaryScreen
        End Get
    End Property
End Module
End Namespace
