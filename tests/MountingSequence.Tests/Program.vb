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

    ''' <summary>
    ''' Calls a non-public method of a form or control the way its event would: an event handler
    ''' such as txtSerial_KeyPress, or a control's protected On... method. The method is chosen by the
    ''' arguments' types.
    ''' </summary>
    Public Sub Invoke(target As Object, method As String, ParamArray args As Object())
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing,
                                   args.Select(Function(a) a.GetType()).ToArray(), Nothing).Invoke(target, args)
    End Sub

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
