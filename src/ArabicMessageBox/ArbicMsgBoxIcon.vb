' Icon choices; None is last, so the enum's zero value is Critical.
Namespace ArabicMessageBox
Public Enum ArbicMsgBoxIcon
 
    Critical
    Exclamation
    Information
    Question
    None
End Enum
End Namespace
