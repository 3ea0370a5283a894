' Lists the six button sets; each one selects one panel on the dialog form.
Namespace ArabicMessageBox
Public Enum ArbicMsgBoxButtons
    AbortRetryIgnore
    OkCancel
    OkOnly
    RetryCancel
    YesNo
    YesNoCancel
End Enum
End Namespace
