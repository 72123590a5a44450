' Saves one record into kparts_pp from the date, part number, quantity, lot number, invoice and
' operator set through the properties before add is called. add opens its own connection from the
' string copied from mainForm.cnstr at construction, runs a single parameterized insert, and shows
' any failure in a message box rather than throwing.
Imports System.Data.SqlClient
Imports Mounting_Sequence.mainForm

Public Class PartsPrep
    Dim _date As DateTime
    Dim _partNo As String
    Dim _quantity As Double
    Dim _lotNumber As String
    Dim _invoice As String
    Dim _operator As String
    ''' <summary>
    ''' Copied once, in New, from mainForm.cnstr. Later changes to that shared string do not affect
    ''' this instance.
    ''' </summary>
    Dim cnstr As String

    Public Property mDate As DateTime
        Get
            Return _date
        End Get
        Set(ByVal value As DateTime)
            _date = value
        End Set
    End Property
    Public Property partNo As String
        Get
            Return _partNo
        End Get
        Set(ByVal value As String)
            _partNo = value
        End Set
    End Property
    Public Property quantity As Double
        Get
            Return _quantity
        End Get
        Set(ByVal value As Double)
            _quantity = value
        End Set
    End Property
    Public Property lotNumber As String
        Get
            Return _lotNumber
        End Get
        Set(ByVal value As String)
            _lotNumber = value
        End Set
    End Property
    Public Property invoice As String
        Get
            Return _invoice
        End Get
        Set(ByVal value As String)
            _invoice = value
        End Set
    End Property
    Public Property mOperator As String
        Get
            Return _operator
        End Get
        Set(ByVal value As String)
            _operator = value
        End Set
    End Property

    Public Sub New()
        cnstr = mainForm.cnstr
    End Sub

    ''' <summary>
    ''' There is no column list, so the six values must follow kparts_pp's column order. Strings
    ''' that are Nothing are sent as empty strings. No success message is shown, and the caller has
    ''' no return value that tells it whether the row was written.
    ''' </summary>
    Public Sub add()
        Dim myConnection As New SqlConnection(cnstr)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception

        strSQL = "INSERT INTO kparts_pp VALUES (@mdate,@partno,@quantity,@lotnumber,@invoice,@moperator)"
        myCommand = New SqlCommand(strSQL, myConnection)
        ' The date is sent as a typed date value.
        myCommand.Parameters.AddWithValue("@mdate", mDate)
        myCommand.Parameters.AddWithValue("@partno", If(partNo, ""))
        myCommand.Parameters.AddWithValue("@quantity", quantity)
        myCommand.Parameters.AddWithValue("@lotnumber", If(lotNumber, ""))
        myCommand.Parameters.AddWithValue("@invoice", If(invoice, ""))
        myCommand.Parameters.AddWithValue("@moperator", If(mOperator, ""))

        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()
        Catch myException
            MessageBox.Show(myException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs after both success and error, so the connection opened above is closed in
            ' either case.
            myConnection.Close()
            myConnection.Dispose()
        End Try
    End Sub

End Class
