''' <summary>
''' Declares no members; tests set its MCalender and press OK_Button.
''' </summary>
Public Class frmDatesearch
End Class
