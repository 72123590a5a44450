Option Strict Off
Option Explicit On

Partial Public Class DorvoNix
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KSEQUENCE_DETAILRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQPARTNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_DETAIL.KSQPARTNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQPARTNO' in table 'KSEQUENCE_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_DETAIL.KSQPARTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQTOPSDLOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_DETAIL.KSQTOPSDLOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQTOPSDLOC' in table 'KSEQUENCE_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_DETAIL.KSQTOPSDLOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQFSBSQTY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_DETAIL.KSQFSBSQTYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQFSBSQTY' in table 'KSEQUENCE_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_DETAIL.KSQFSBSQTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQDESC1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_DETAIL.KSQDESC1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQDESC1' in table 'KSEQUENCE_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_DETAIL.KSQDESC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQDESC2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_DETAIL.KSQDESC2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQDESC2' in table 'KSEQUENCE_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_DETAIL.KSQDESC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQTOPMARK() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_DETAIL.KSQTOPMARKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQTOPMARK' in table 'KSEQUENCE_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_DETAIL.KSQTOPMARKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQREMARKS() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_DETAIL.KSQREMARKSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQREMARKS' in table 'KSEQUENCE_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_DETAIL.KSQREMARKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSEQUENCENO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_DETAIL.KSEQUENCENOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSEQUENCENO' in table 'KSEQUENCE_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_DETAIL.KSEQUENCENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQMODULENull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_DETAIL.KSQMODULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQMODULENull()
            Me(Me.tableKSEQUENCE_DETAIL.KSQMODULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQFEEDERNONull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_DETAIL.KSQFEEDERNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQFEEDERNONull()
            Me(Me.tableKSEQUENCE_DETAIL.KSQFEEDERNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQFEEDERTYPNull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_DETAIL.KSQFEEDERTYPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQFEEDERTYPNull()
            Me(Me.tableKSEQUENCE_DETAIL.KSQFEEDERTYPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQPARTNONull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_DETAIL.KSQPARTNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQPARTNONull()
            Me(Me.tableKSEQUENCE_DETAIL.KSQPARTNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQTOPSDLOCNull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_DETAIL.KSQTOPSDLOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQTOPSDLOCNull()
            Me(Me.tableKSEQUENCE_DETAIL.KSQTOPSDLOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQFSBSQTYNull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_DETAIL.KSQFSBSQTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQFSBSQTYNull()
            Me(Me.tableKSEQUENCE_DETAIL.KSQFSBSQTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQDESC1Null() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_DETAIL.KSQDESC1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQDESC1Null()
            Me(Me.tableKSEQUENCE_DETAIL.KSQDESC1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQDESC2Null() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_DETAIL.KSQDESC2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQDESC2Null()
            Me(Me.tableKSEQUENCE_DETAIL.KSQDESC2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQTOPMARKNull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_DETAIL.KSQTOPMARKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQTOPMARKNull()
            Me(Me.tableKSEQUENCE_DETAIL.KSQTOPMARKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQREMARKSNull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_DETAIL.KSQREMARKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQREMARKSNull()
            Me(Me.tableKSEQUENCE_DETAIL.KSQREMARKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSEQUENCENONull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_DETAIL.KSEQUENCENOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSEQUENCENONull()
            Me(Me.tableKSEQUENCE_DETAIL.KSEQUENCENOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KSEQUENCE_HEADERRow
        Inherits Global.System.Data.DataRow
        
        Private tableKSEQUENCE_HEADER As KSEQUENCE_HEADERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKSEQUENCE_HEADER = CType(Me.Table,KSEQUENCE_HEADERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSACCOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KSACCOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSACCOUNT' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KSACCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQREVISION() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KSQREVISIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQREVISION' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KSQREVISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQMACHINE() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KSQMACHINEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQMACHINE' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KSQMACHINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQPCBSIDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KSQPCBSIDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQPCBSIDE' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KSQPCBSIDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQPREPBY() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KSQPREPBYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQPREPBY' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KSQPREPBYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQCHECKBY() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KSQCHECKBYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQCHECKBY' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KSQCHECKBYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQCHKDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KSQCHKDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQCHKDATE' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KSQCHKDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQMODEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KSQMODELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQMODEL' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KSQMODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUPDTTIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KUPDTTIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KUPDTTIME' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KUPDTTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQSTATUS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KSQSTATUSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQSTATUS' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KSQSTATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSQLINE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KSQLINEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSQLINE' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KSQLINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSEQUENCENO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKSEQUENCE_HEADER.KSEQUENCENOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSEQUENCENO' in table 'KSEQUENCE_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKSEQUENCE_HEADER.KSEQUENCENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSACCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_HEADER.KSACCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSACCOUNTNull()
            Me(Me.tableKSEQUENCE_HEADER.KSACCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQREVISIONNull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_HEADER.KSQREVISIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQREVISIONNull()
            Me(Me.tableKSEQUENCE_HEADER.KSQREVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQMACHINENull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_HEADER.KSQMACHINEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQMACHINENull()
            Me(Me.tableKSEQUENCE_HEADER.KSQMACHINEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQPCBSIDENull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_HEADER.KSQPCBSIDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKSQPCBSIDENull()
            Me(Me.tableKSEQUENCE_HEADER.KSQPCBSIDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKSQPREPBYNull() As Boolean
            Return Me.IsNull(Me.tableKSEQUENCE_HEADER.KSQPREPBYColumn)
        End Function
        
    End Class
    
End Class
