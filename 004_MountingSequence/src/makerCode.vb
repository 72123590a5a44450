Imports System.Data.SqlClient

Public Class makerCode
    Dim cnstr As String = mainForm.cnstr
    Dim conn As SqlConnection
    Dim myQuery As String
    ''' <summary>
    ''' Returns the matching maker code in upper case, or an empty string when nothing matches or
    ''' the query fails.
    ''' </summary>
    Public Function getmakercode(toshpn As String, partslot As String)

        Dim makercode As String = ""

        conn = New SqlConnection(cnstr)


        ' Fills a call-local #MAKERCODELIST_KANBAN with the part's distinct maker codes, then emits one result
        ' set per code found inside @partslot, e.g. "B12" within lot "AB12X". Only the first row
        ' is read, so when several codes match, the result follows the loop's unordered picks.
        myQuery = "DECLARE @MAKERTEMPLATE as varchar(MAX) SELECT DISTINCT(makerCode) as makerCode INTO #MAKERCODELIST_KANBAN FROM [Solvimex2].[dbo].[makerCode] WHERE Jalvivex_PN=@toshpn WHILE exists (SELECT * FROM #MAKERCODELIST_KANBAN) BEGIN SELECT @MAKERTEMPLATE = makerCode FROM #MAKERCODELIST_KANBAN IF (SELECT CHARINDEX(@MAKERTEMPLATE,@partslot)) <> 0 BEGIN (SELECT makerCode FROM [Solvimex2].[dbo].[makerCode] WHERE makerCode=@MAKERTEMPLATE) END DELETE FROM #MAKERCODELIST_KANBAN WHERE makerCode=@MAKERTEMPLATE END "

        Dim cmd As New SqlCommand(myQuery, conn)
        cmd.Parameters.AddWithValue("@toshpn", If(toshpn, String.Empty))
        cmd.Parameters.AddWithValue("@partslot", If(partslot, String.Empty))

        Try
            conn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.HasRows Then
                dr.Read()
                makercode = dr("makerCode").ToString.ToUpper
            End If
            dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try

        Return makercode
    End Function

End Class
