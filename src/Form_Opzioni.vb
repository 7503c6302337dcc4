''' <summary>
''' Window listing the name tags, opened beside the main form; it declares no members here.
''' </summary>
Public Class Form_Opzioni

End Class
