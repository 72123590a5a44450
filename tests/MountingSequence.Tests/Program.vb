''' <summary>Shared steps of the tests: the database of the stand-in and a login as the program does it.</summary>
Public Module Program
    Public ReadOnly Property Cnstr As String
        Get
            Dim s = MySettings.Default
            Dim c As New Connection With {.server = s("server"), .database = s("database"), .username = s("username"),
                .password = s("password"), .dbserver = s("dbserver"), .isTrusted = CBool(s("isTrusted"))}
            Return c.cnStr
        End Get
    End Property

    Public Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using cn As New SqlConnection(Cnstr), cmd As New SqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Exec(sql As String, ParamArray values As Object())
        Using cn As New SqlConnection(Cnstr), cmd As New SqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Types the name and password into loginForm and presses Login.</summary>
    Public Sub Login(name As String, password As String)
        Dim f = MyProject.Forms.loginForm
        f.Show()
        f.txtUsername.Text = name
        f.txtPassword.Text = password
        f.btnLogin.PerformClick()
        Pump()
    End Sub
End Module
