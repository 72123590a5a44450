Partial Public Class DorvoNix
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SHIPPER_SUMMARY_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableSHIPPER_SUMMARY_TABLE As SHIPPER_SUMMARY_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shipAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.shipAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shipAdd2' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.shipAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shipAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.shipAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shipAdd3' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.shipAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZIP' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.ZIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property countryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.countryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'countryCode' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.countryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shipVia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.shipViaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shipVia' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.shipViaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.POLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POLine' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.POLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property modelDesc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.modelDesc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'modelDesc1' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.modelDesc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.CustPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustPO' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.CustPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlvSO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.AlvSOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlvSO' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.AlvSOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlvSOLine() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.AlvSOLineColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlvSOLine' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.AlvSOLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Flag3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.Flag3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flag3' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.Flag3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property model() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.modelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.modelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustPart() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.CustPartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustPart' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.CustPartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SNQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.SNQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNQty' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.SNQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serialno() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.serialnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serialno' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.serialnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property layer() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.layerColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'layer' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.layerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dimension() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIPPER_SUMMARY_TABLE.dimensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dimension' in table 'SHIPPER_SUMMARY_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIPPER_SUMMARY_TABLE.dimensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscnNoNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.cnNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcnNoNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.cnNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsshipDateNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.shipDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetshipDateNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.shipDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsshiptoNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.shiptoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetshiptoNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.shiptoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssipAdd1Null() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.sipAdd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsipAdd1Null()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.sipAdd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsshipAdd2Null() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.shipAdd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetshipAdd2Null()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.shipAdd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsshipAdd3Null() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.shipAdd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetshipAdd3Null()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.shipAdd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZIPNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.ZIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZIPNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.ZIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscountryCodeNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.countryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcountryCodeNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.countryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPhoneNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsshipViaNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.shipViaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetshipViaNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.shipViaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOLineNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.POLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOLineNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.POLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmodelDesc1Null() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.modelDesc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmodelDesc1Null()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.modelDesc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCustPONull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.CustPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCustPONull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.CustPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlvSONull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.AlvSOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlvSONull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.AlvSOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlvSOLineNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.AlvSOLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlvSOLineNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.AlvSOLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFlag3Null() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.Flag3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFlag3Null()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.Flag3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmodelNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.modelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmodelNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.modelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCustPartNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.CustPartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCustPartNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.CustPartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSNQtyNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.SNQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSNQtyNull()
            Me(Me.tableSHIPPER_SUMMARY_TABLE.SNQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsserialnoNull() As Boolean
            Return Me.IsNull(Me.tableSHIPPER_SUMMARY_TABLE.serialnoColumn)
        End Function
        
    End Class
    
End Class
