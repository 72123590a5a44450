Partial Public Class DorvoNix
    Inherits Global.System.Data.DataSet
    
    Partial Public Class defectCatProdRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property defectCatCode() As String
            Get
                Return CType(Me(Me.tabledefectCatProd.defectCatCodeColumn),String)
            End Get
            Set
                Me(Me.tabledefectCatProd.defectCatCodeColumn) = value
            End Set
        End Property
    End Class
    
End Class
