' Keeps an OleDb connection and a connection string, both taken from mainForm when an instance is
' created.
Partial Public Class Kanban_Button_Receipt
    Dim con As OleDb.OleDbConnection = mainForm.excel
    Dim cnstr As String = mainForm.cnstr

End Class
