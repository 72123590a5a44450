Option Strict Off
Option Explicit On

' Members of the DorvoNix typed DataSet that no piece of part 001 or 005 holds, written from
' their callers in the generated pieces: the table properties, ShouldSerialize functions,
' SchemaChanged and GetTypedDataSetSchema of the DataSet, the row event delegates and argument
' classes, the createView and CTSB9-00001 tables, and the DataTable and DataRow members the
' pieces call but lack.

Partial Public Class DorvoNix
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed, read-only access to the defectCatProd table: the getter hands back the
    ''' tabledefectCatProd field directly, so callers get defectCatProdDataTable without looking the
    ''' table up by name and casting it. Browsable(false) keeps it out of the property grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property defectCatProd() As defectCatProdDataTable
        Get
            ' No null check here: if the field has not been assigned yet, callers get Nothing and
            ' their first member access throws NullReferenceException.
            Return Me.tabledefectCatProd
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tabledefectCatProdHist as it stands at the call. There is no setter, so callers can
    ''' change the rows and columns of this table but cannot swap the table object itself through
    ''' the property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property defectCatProdHist() As defectCatProdHistDataTable
        Get
            Return Me.tabledefectCatProdHist
        End Get
    End Property
    
    ''' <summary>
    ''' DesignerSerializationVisibility.Content tells designer serialization to write the contents
    ''' of the defectCatQC table rather than assign the property, which fits a property with no
    ''' setter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property defectCatQC() As defectCatQCDataTable
        Get
            Return Me.tabledefectCatQC
        End Get
    End Property
    
    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this getter when Just My Code is on; the
    ''' getter only returns tabledefectCatQCHist and does no work of its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property defectCatQCHist() As defectCatQCHistDataTable
        Get
            Return Me.tabledefectCatQCHist
        End Get
    End Property
    
    ''' <summary>
    ''' Gives typed access to the defectProd table by returning its field; no lookup in the Tables
    ''' collection happens, so the answer depends only on what tabledefectProd holds at the moment.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property defectProd() As defectProdDataTable
        Get
            ' Each call returns the same object for as long as the field is not reassigned, so
            ' handlers added to the table stay attached across calls.
            Return Me.tabledefectProd
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only typed accessor for defectProdHist; Browsable(false) hides it from the property
    ''' grid while Content visibility lets the designer persist what the table holds instead of a
    ''' reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property defectProdHist() As defectProdHistDataTable
        Get
            Return Me.tabledefectProdHist
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tabledefectQC directly. Because the property type is defectQCDataTable, callers
    ''' reach the typed members of that class without a cast.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property defectQC() As defectQCDataTable
        Get
            Return Me.tabledefectQC
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for the defectQCHist table; without a setter, replacing the table object is
    ''' only possible from inside DorvoNix by assigning tabledefectQCHist.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property defectQCHist() As defectQCHistDataTable
        Get
            Return Me.tabledefectQCHist
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the FA_NewPT table held in its field; callers change its content, not the table
    ''' object, since the property has no setter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FA_NewPT() As FA_NewPTDataTable
        Get
            ' Nothing comes back if tableFA_NewPT is unassigned, and any member access on the
            ' result then throws.
            Return Me.tableFA_NewPT
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the faNo table: Browsable(false) keeps it from the property grid and
    ''' DesignerSerializationVisibility.Content has the designer write its contents rather than set
    ''' the property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property faNo() As faNoDataTable
        Get
            Return Me.tablefaNo
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the KITTING table through its cached field, sparing callers a lookup by name and a
    ''' cast to KITTINGDataTable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KITTING() As KITTINGDataTable
        Get
            Return Me.tableKITTING
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only accessor for KMOUNTING; the debugger steps over it under Just My Code because of
    ''' DebuggerNonUserCode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KMOUNTING() As KMOUNTINGDataTable
        Get
            ' The field is returned as is, with no check and no lazy creation.
            Return Me.tableKMOUNTING
        End Get
    End Property
    
    ''' <summary>
    ''' Gives KSEQUENCE_DETAIL as its typed table class; callers may edit its rows and columns but
    ''' cannot replace the table object through this property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KSEQUENCE_DETAIL() As KSEQUENCE_DETAILDataTable
        Get
            Return Me.tableKSEQUENCE_DETAIL
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableKSEQUENCE_HEADER unchanged; the getter performs no lookup, so the result
    ''' depends only on the field's current value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KSEQUENCE_HEADER() As KSEQUENCE_HEADERDataTable
        Get
            Return Me.tableKSEQUENCE_HEADER
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the KSETTINGS table, hidden from the property grid by Browsable(false), with
    ''' its contents rather than a reference written by designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KSETTINGS() As KSETTINGSDataTable
        Get
            ' Returns Nothing when tableKSETTINGS has not been set, so callers that index rows
            ' straight away throw NullReferenceException.
            Return Me.tableKSETTINGS
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the LabelDef table as LabelDefDataTable. With no setter, only code inside DorvoNix
    ''' can put a different table in tableLabelDef.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LabelDef() As LabelDefDataTable
        Get
            Return Me.tableLabelDef
        End Get
    End Property
    
    ''' <summary>
    ''' Typed, read-only accessor for the LabelDefHist table; DebuggerNonUserCode keeps stepping in
    ''' the debugger out of this getter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LabelDefHist() As LabelDefHistDataTable
        Get
            Return Me.tableLabelDefHist
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablelog_action directly, so the table type is fixed at compile time and no cast
    ''' from DataTable is needed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_action() As log_actionDataTable
        Get
            ' Each call yields the same reference until the field changes, so comparing results
            ' with Is gives True.
            Return Me.tablelog_action
        End Get
    End Property
    
    ''' <summary>
    ''' Access to the log_welrevel_serial table through its field. Browsable(false) keeps the
    ''' property grid from listing it, and Content visibility makes the designer persist the table's
    ''' contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_welrevel_serial() As log_welrevel_serialDataTable
        Get
            Return Me.tablelog_welrevel_serial
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the log_ATE_error table without any lookup in the DataSet's Tables collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_ATE_error() As log_ATE_errorDataTable
        Get
            Return Me.tablelog_ATE_error
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for log_BL_Detail; callers can fill or clear the table but cannot set the
    ''' property to another table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_BL_Detail() As log_BL_DetailDataTable
        Get
            ' No null guard: an unassigned tablelog_BL_Detail makes the result Nothing.
            Return Me.tablelog_BL_Detail
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the log_BL_Detail_Hist table held in its field, typed as log_BL_Detail_HistDataTable
    ''' so its own members are reachable without a cast.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_BL_Detail_Hist() As log_BL_Detail_HistDataTable
        Get
            Return Me.tablelog_BL_Detail_Hist
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only typed accessor for the log_BL_Header table; DebuggerNonUserCode has the debugger
    ''' step over it when Just My Code is on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_BL_Header() As log_BL_HeaderDataTable
        Get
            Return Me.tablelog_BL_Header
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablelog_BL_Header_Hist as it stands; Browsable(false) hides the property from the
    ''' property grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_BL_Header_Hist() As log_BL_Header_HistDataTable
        Get
            Return Me.tablelog_BL_Header_Hist
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to log_CAPA; Content visibility tells the designer to write the table's
    ''' contents instead of assigning the property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_CAPA() As log_CAPADataTable
        Get
            ' The field goes back unchanged, Nothing included.
            Return Me.tablelog_CAPA
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the log_card table typed as log_cardDataTable, saving callers a lookup by name and a
    ''' cast.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_card() As log_cardDataTable
        Get
            Return Me.tablelog_card
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only property for the log_CT_Detail table; only code inside DorvoNix can replace the
    ''' object it returns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_CT_Detail() As log_CT_DetailDataTable
        Get
            Return Me.tablelog_CT_Detail
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for log_CT_Detail_Hist; it returns its field and does nothing else.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_CT_Detail_Hist() As log_CT_Detail_HistDataTable
        Get
            ' Returns the same object on each call until tablelog_CT_Detail_Hist is reassigned.
            Return Me.tablelog_CT_Detail_Hist
        End Get
    End Property
    
    ''' <summary>
    ''' Gives the log_CT_Header table as its typed class. Browsable(false) and
    ''' DesignerSerializationVisibility.Content together hide it from the property grid and have the
    ''' designer persist its contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_CT_Header() As log_CT_HeaderDataTable
        Get
            Return Me.tablelog_CT_Header
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablelog_CT_Header_Hist; without a setter, callers change what the table holds,
    ''' never the table object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_CT_Header_Hist() As log_CT_Header_HistDataTable
        Get
            Return Me.tablelog_CT_Header_Hist
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for the log_ct_header_temp table, which keeps its lowercase spelling in the
    ''' field and the property alike.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_ct_header_temp() As log_ct_header_tempDataTable
        Get
            ' An unassigned field gives Nothing here, and the caller's next member access throws.
            Return Me.tablelog_ct_header_temp
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the log_DA table straight from its field, with no search through the Tables
    ''' collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_DA() As log_DADataTable
        Get
            Return Me.tablelog_DA
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only typed access to the log_label table; DebuggerNonUserCode keeps the debugger from
    ''' stopping inside the getter under Just My Code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_label() As log_labelDataTable
        Get
            Return Me.tablelog_label
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablelog_labelHist typed as log_labelHistDataTable; the property grid does not list
    ''' it because of Browsable(false).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_labelHist() As log_labelHistDataTable
        Get
            ' The returned reference stays the same until the field is reassigned.
            Return Me.tablelog_labelHist
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for log_link; designer serialization writes the table's contents because of
    ''' Content visibility, since the property cannot be set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_link() As log_linkDataTable
        Get
            Return Me.tablelog_link
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the log_linkHist table from its field; callers can edit rows and columns but cannot
    ''' swap the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_linkHist() As log_linkHistDataTable
        Get
            Return Me.tablelog_linkHist
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the log_lot table through tablelog_lot, avoiding a by-name lookup and cast.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_lot() As log_lotDataTable
        Get
            ' No null check: Nothing comes back while the field is unassigned.
            Return Me.tablelog_lot
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablelog_pass as it is at the call; the getter has no side effects.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_pass() As log_passDataTable
        Get
            Return Me.tablelog_pass
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only accessor for log_pass_serial, hidden from the property grid by Browsable(false).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_pass_serial() As log_pass_serialDataTable
        Get
            Return Me.tablelog_pass_serial
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the log_PreTest_Detail table; ShouldSerializelog_PreTest_Detail below reports False
    ''' for it, so designers leave this property out of generated code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_PreTest_Detail() As log_PreTest_DetailDataTable
        Get
            ' Whatever tablelog_PreTest_Detail holds is returned, Nothing included.
            Return Me.tablelog_PreTest_Detail
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for log_repair; its ShouldSerializelog_repair partner returns False, so
    ''' designer code generation skips the property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_repair() As log_repairDataTable
        Get
            Return Me.tablelog_repair
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablelog_repair_fa typed as log_repair_faDataTable. ShouldSerializelog_repair_fa
    ''' keeps designers from persisting it as a property value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_repair_fa() As log_repair_faDataTable
        Get
            Return Me.tablelog_repair_fa
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only access to the log_repair_serial table; with no setter, only DorvoNix itself can
    ''' put another table in the field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_repair_serial() As log_repair_serialDataTable
        Get
            ' Each call yields the same reference until the field changes.
            Return Me.tablelog_repair_serial
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the log_serial table from its field; ShouldSerializelog_serial below is paired with
    ''' it by name and returns False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_serial() As log_serialDataTable
        Get
            Return Me.tablelog_serial
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for log_SH_Detail. Rows of this table are log_SH_DetailRow objects, whose
    ''' constructor further down caches the table they belong to.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_SH_Detail() As log_SH_DetailDataTable
        Get
            Return Me.tablelog_SH_Detail
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablelog_SH_Detail_Hist; DebuggerNonUserCode keeps this getter out of stepping under
    ''' Just My Code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_SH_Detail_Hist() As log_SH_Detail_HistDataTable
        Get
            ' Nothing is returned if the field is unassigned, so callers should not assume a table
            ' is always there.
            Return Me.tablelog_SH_Detail_Hist
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for the log_SH_Header table; Browsable(false) hides it and
    ''' ShouldSerializelog_SH_Header reports False for it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_SH_Header() As log_SH_HeaderDataTable
        Get
            Return Me.tablelog_SH_Header
        End Get
    End Property
    
    ''' <summary>
    ''' Returns log_SH_Header_Hist without a lookup by name; designer serialization writes its
    ''' contents because of Content visibility.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_SH_Header_Hist() As log_SH_Header_HistDataTable
        Get
            Return Me.tablelog_SH_Header_Hist
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only access to the lotNo table. Its name differs from LotNumber below only in spelling,
    ''' and VB's case-insensitive names still keep the two apart because the letters differ.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lotNo() As lotNoDataTable
        Get
            ' The field is returned unchanged; no table is created here.
            Return Me.tablelotNo
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the LotNumber table typed as LotNumberDataTable; ShouldSerializeLotNumber below
    ''' returns False for it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LotNumber() As LotNumberDataTable
        Get
            Return Me.tableLotNumber
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for the machine table; callers can edit its rows but cannot replace the table
    ''' through this property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property machine() As machineDataTable
        Get
            Return Me.tablemachine
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablemachineHist; the property grid does not show it because of Browsable(false).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property machineHist() As machineHistDataTable
        Get
            ' Same reference on each call until the field is reassigned.
            Return Me.tablemachineHist
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only typed access to the model table; ShouldSerializemodel keeps designers from writing
    ''' it as a property value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property model() As modelDataTable
        Get
            Return Me.tablemodel
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the modelBackup table from its field without a search of the Tables collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelBackup() As modelBackupDataTable
        Get
            Return Me.tablemodelBackup
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for modelDim, whose DebuggerNonUserCode attribute lets the debugger step over
    ''' it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelDim() As modelDimDataTable
        Get
            ' Returns Nothing while tablemodelDim is unassigned.
            Return Me.tablemodelDim
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablemodelDimHist typed as modelDimHistDataTable; designer serialization persists
    ''' the table's contents, not a reference, because of Content visibility.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelDimHist() As modelDimHistDataTable
        Get
            Return Me.tablemodelDimHist
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only access to the modelFamily table; only code inside DorvoNix can replace the object
    ''' behind it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelFamily() As modelFamilyDataTable
        Get
            Return Me.tablemodelFamily
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the modelFamilyHist table; ShouldSerializemodelFamilyHist pairs with it by name and
    ''' returns False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelFamilyHist() As modelFamilyHistDataTable
        Get
            Return Me.tablemodelFamilyHist
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for modelHierarchy; it does no work beyond returning tablemodelHierarchy.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelHierarchy() As modelHierarchyDataTable
        Get
            ' No null check: callers get Nothing if the field is unset.
            Return Me.tablemodelHierarchy
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the modelHierarchyHist table from its field, hidden from the property grid by
    ''' Browsable(false).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelHierarchyHist() As modelHierarchyHistDataTable
        Get
            Return Me.tablemodelHierarchyHist
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to modelHist; with no setter, callers change the table's content, never the
    ''' table object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelHist() As modelHistDataTable
        Get
            Return Me.tablemodelHist
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablemodelRoute as modelRouteDataTable, saving callers a cast from DataTable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelRoute() As modelRouteDataTable
        Get
            ' Each call returns the same reference until the field changes.
            Return Me.tablemodelRoute
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only accessor for modelRoute_backup_1; ShouldSerializemodelRoute_backup_1 below returns
    ''' False for it, so designers skip the property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelRoute_backup_1() As modelRoute_backup_1DataTable
        Get
            Return Me.tablemodelRoute_backup_1
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the modelRouteHist table straight from its field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelRouteHist() As modelRouteHistDataTable
        Get
            Return Me.tablemodelRouteHist
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for modelTemp; Content visibility makes designer serialization write the
    ''' table's contents because there is no setter to call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelTemp() As modelTempDataTable
        Get
            ' An unassigned tablemodelTemp yields Nothing here.
            Return Me.tablemodelTemp
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the modelType table; DebuggerNonUserCode keeps the debugger from stepping into this
    ''' getter under Just My Code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelType() As modelTypeDataTable
        Get
            Return Me.tablemodelType
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only typed access to modelTypeHist through tablemodelTypeHist.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelTypeHist() As modelTypeHistDataTable
        Get
            Return Me.tablemodelTypeHist
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Parts_List table typed as Parts_ListDataTable; its ShouldSerialize partner
    ''' reports False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Parts_List() As Parts_ListDataTable
        Get
            Return Me.tableParts_List
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for the partsCode table; callers can edit rows but cannot set the property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property partsCode() As partsCodeDataTable
        Get
            ' The same object comes back on every call until tablepartsCode is reassigned.
            Return Me.tablepartsCode
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablePartsModel without searching the Tables collection by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PartsModel() As PartsModelDataTable
        Get
            Return Me.tablePartsModel
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the PartsPrep table, hidden from the property grid by Browsable(false).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PartsPrep() As PartsPrepDataTable
        Get
            Return Me.tablePartsPrep
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the in-memory PartsRecords table of this DataSet; SPThawing and fifoverify reach the
    ''' database table of the same name through SqlCommand instead, so filling or editing this table
    ''' does not change those queries.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PartsRecords() As PartsRecordsDataTable
        Get
            ' Nothing comes back if tablePartsRecords is unassigned.
            Return Me.tablePartsRecords
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only accessor for the partsStation table; ShouldSerializepartsStation returns False for
    ''' it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property partsStation() As partsStationDataTable
        Get
            Return Me.tablepartsStation
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablepartsSupplier typed as partsSupplierDataTable, sparing callers a by-name
    ''' lookup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property partsSupplier() As partsSupplierDataTable
        Get
            Return Me.tablepartsSupplier
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for po_detail; designer serialization writes its contents because of Content
    ''' visibility.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property po_detail() As po_detailDataTable
        Get
            ' No null guard: an unset field returns Nothing.
            Return Me.tablepo_detail
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the po_detail_backup table from its field; there is no setter to replace it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property po_detail_backup() As po_detail_backupDataTable
        Get
            Return Me.tablepo_detail_backup
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only access to po_detail_temp; DebuggerNonUserCode makes the debugger step over the
    ''' getter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property po_detail_temp() As po_detail_tempDataTable
        Get
            Return Me.tablepo_detail_temp
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the po_header table. Its rows are po_headerRow objects, whose constructor further
    ''' down caches this table type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property po_header() As po_headerDataTable
        Get
            ' Returns the same reference until tablepo_header is reassigned.
            Return Me.tablepo_header
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for po_header_backup, whose row class po_header_backupRow casts its table to
    ''' po_header_backupDataTable on creation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property po_header_backup() As po_header_backupDataTable
        Get
            Return Me.tablepo_header_backup
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablepo_history_detail; Browsable(false) keeps it out of the property grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property po_history_detail() As po_history_detailDataTable
        Get
            Return Me.tablepo_history_detail
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to po_orig_detail; ShouldSerializepo_orig_detail returns False for it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property po_orig_detail() As po_orig_detailDataTable
        Get
            ' The field goes back as is, Nothing included.
            Return Me.tablepo_orig_detail
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the po_orig_header table without a lookup by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property po_orig_header() As po_orig_headerDataTable
        Get
            Return Me.tablepo_orig_header
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only accessor for the printer table; callers can change its rows but cannot assign
    ''' another table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property printer() As printerDataTable
        Get
            Return Me.tableprinter
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablept typed as ptDataTable; ShouldSerializept below pairs with it by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pt() As ptDataTable
        Get
            ' Same reference on each call while the field is unchanged.
            Return Me.tablept
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for pt_Hist; its rows are pt_HistRow objects, whose constructor caches the
    ''' table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pt_Hist() As pt_HistDataTable
        Get
            Return Me.tablept_Hist
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the serialValbevex table from its field; designer serialization persists its
    ''' contents because of Content visibility.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property serialValbevex() As serialValbevexDataTable
        Get
            Return Me.tableserialValbevex
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only typed access to serialMac; DebuggerNonUserCode has the debugger step over the
    ''' getter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property serialMac() As serialMacDataTable
        Get
            ' Returns Nothing if tableserialMac has not been set.
            Return Me.tableserialMac
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the SHIPPER_REPORT_TABLE table; ShouldSerializeSHIPPER_REPORT_TABLE returns False,
    ''' so designers do not persist the property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHIPPER_REPORT_TABLE() As SHIPPER_REPORT_TABLEDataTable
        Get
            Return Me.tableSHIPPER_REPORT_TABLE
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for SHIPPER_STATUS, hidden from the property grid by Browsable(false).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHIPPER_STATUS() As SHIPPER_STATUSDataTable
        Get
            Return Me.tableSHIPPER_STATUS
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableSHIPPER_SUMMARY_TABLE typed as its own table class, without a cast.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHIPPER_SUMMARY_TABLE() As SHIPPER_SUMMARY_TABLEDataTable
        Get
            ' The same object comes back until the field is reassigned.
            Return Me.tableSHIPPER_SUMMARY_TABLE
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only access to the station table; only DorvoNix can replace the object behind the
    ''' property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property station() As stationDataTable
        Get
            Return Me.tablestation
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the station_convert table from its field, with no lookup by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property station_convert() As station_convertDataTable
        Get
            Return Me.tablestation_convert
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for stationHist; ShouldSerializestationHist pairs with it and reports False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property stationHist() As stationHistDataTable
        Get
            ' No null check: an unset tablestationHist gives Nothing.
            Return Me.tablestationHist
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the users table typed as usersDataTable; callers can edit its rows but cannot set
    ''' the property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property users() As usersDataTable
        Get
            Return Me.tableusers
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to usersHist; DebuggerNonUserCode keeps the debugger out of this getter under
    ''' Just My Code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property usersHist() As usersHistDataTable
        Get
            Return Me.tableusersHist
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableWIP_TEMP; Content visibility makes designer serialization write the table's
    ''' contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WIP_TEMP() As WIP_TEMPDataTable
        Get
            ' Same reference on every call until the field changes.
            Return Me.tableWIP_TEMP
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table whose class names it CTSB9-00001 in its constructor below; the hyphen
    ''' cannot appear in a VB name, so the property and field use underscores.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _CTSB9_00001() As _CTSB9_00001DataTable
        Get
            ' Nothing comes back if _tableCTSB9_00001 is unassigned; the table class itself builds
            ' six columns when created with New.
            Return Me._tableCTSB9_00001
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for the table named CTSB9-00002 by its constructor below; its class declares
    ''' RowChanging and RowChanged events with the _CTSB9_00002 handler type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _CTSB9_00002() As _CTSB9_00002DataTable
        Get
            Return Me._tableCTSB9_00002
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the getMaxDate table from its field; ShouldSerializegetMaxDate returns False for it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property getMaxDate() As getMaxDateDataTable
        Get
            Return Me.tablegetMaxDate
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only access to the getMinDate table, hidden from the property grid by Browsable(false).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property getMinDate() As getMinDateDataTable
        Get
            ' Returns the same reference while tablegetMinDate is unchanged.
            Return Me.tablegetMinDate
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for Shipper_File; designer serialization writes its contents because of Content
    ''' visibility.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Shipper_File() As Shipper_FileDataTable
        Get
            Return Me.tableShipper_File
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableShipper_File_Body typed as Shipper_File_BodyDataTable, without a cast.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Shipper_File_Body() As Shipper_File_BodyDataTable
        Get
            Return Me.tableShipper_File_Body
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to Shipper_File_Header; with no setter, callers cannot replace the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Shipper_File_Header() As Shipper_File_HeaderDataTable
        Get
            ' No null guard: an unset field returns Nothing.
            Return Me.tableShipper_File_Header
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the container table; its rows are containerRow objects, whose constructor caches
    ''' this table type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property container() As containerDataTable
        Get
            Return Me.tablecontainer
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the createView table. Its class's public constructor adds no columns, so a table
    ''' built that way starts empty until columns are added.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property createView() As createViewDataTable
        Get
            ' The field is returned as is; Nothing if it has not been set.
            Return Me.tablecreateView
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for the item table, whose class declares itemRowChanging and itemRowChanged
    ''' events with the itemRowChangeEventHandler type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property item() As itemDataTable
        Get
            Return Me.tableitem
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tablePO typed as PODataTable; its rows are PORow objects that cache the table on
    ''' creation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PO() As PODataTable
        Get
            Return Me.tablePO
        End Get
    End Property
    
    ''' <summary>
    ''' Read-only access to the POLINE table; ShouldSerializePOLINE below returns False for it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property POLINE() As POLINEDataTable
        Get
            ' Same reference on each call until tablePOLINE is reassigned.
            Return Me.tablePOLINE
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the shipAdd1 table from its field; the property grid does not list it because of
    ''' Browsable(false).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property shipAdd1() As shipAdd1DataTable
        Get
            Return Me.tableshipAdd1
        End Get
    End Property
    
    ''' <summary>
    ''' Typed getter for shipAdd2; DebuggerNonUserCode lets the debugger step over it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property shipAdd2() As shipAdd2DataTable
        Get
            Return Me.tableshipAdd2
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableshipAdd3; the last of the typed table properties here, paired with
    ''' ShouldSerializeshipAdd3 below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property shipAdd3() As shipAdd3DataTable
        Get
            ' Nothing is returned while the field is unassigned.
            Return Me.tableshipAdd3
        End Get
    End Property
    
    ''' <summary>
    ''' Property descriptors look for a method named ShouldSerialize plus the property name, private
    ''' ones included, and this False keeps log_PreTest_Detail out of designer-generated code.
    ''' Renaming either the property or this method breaks the pairing without any compile error.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_PreTest_Detail() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False, whatever the log_repair table holds, so a designer never treats the property
    ''' as changed from its default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_repair() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Private is enough because the lookup goes by name through reflection; False keeps
    ''' log_repair_fa from being written as a property value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_repair_fa() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returns False for log_repair_serial regardless of its rows, so designers leave the property
    ''' out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_repair_serial() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Paired with the log_serial property only by its name; a spelling change on either side
    ''' silently ends the pairing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_serial() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False tells designer serialization not to persist log_SH_Detail; the property grid then
    ''' shows it as unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_SH_Detail() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for log_SH_Detail_Hist; no state of the table changes the answer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_SH_Detail_Hist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps log_SH_Header out of designer-generated code by reporting it as not needing
    ''' serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_SH_Header() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Found by reflection from the property name log_SH_Header_Hist; returns False every time.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_SH_Header_Hist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for lotNo, so designers never write that property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelotNo() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Matched to LotNumber by name; the case of the letters matches the property, as the pairing
    ''' by name expects.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLotNumber() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reports that the machine property needs no serialization, every time.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemachine() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for machineHist, regardless of the table's rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemachineHist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps the model property out of designer code; Private is enough because reflection finds it
    ''' by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodel() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for modelBackup, so the designer leaves it out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelBackup() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Paired with modelDim by name; returns False without looking at the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelDim() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for modelDimHist.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelDimHist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reports modelFamily as not needing serialization, so it never appears in generated code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelFamily() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for modelFamilyHist; renaming the property would end the pairing silently.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelFamilyHist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for modelHierarchy, whatever it holds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelHierarchy() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Matched by name to modelHierarchyHist; always returns False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelHierarchyHist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps modelHist out of designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelHist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for modelRoute.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelRoute() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Paired with modelRoute_backup_1 by its full name, underscores and digit included.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelRoute_backup_1() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for modelRouteHist, so the designer does not persist it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelRouteHist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for modelTemp, independent of the table's state.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelTemp() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reports modelType as not to be serialized.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelType() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Paired by name with modelTypeHist; returns False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodelTypeHist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for Parts_List; reflection finds this Private method through the property name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeParts_List() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for partsCode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepartsCode() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps PartsModel out of designer-generated code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePartsModel() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for PartsPrep, whatever rows it holds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePartsPrep() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reports the PartsRecords property as not needing serialization; this has no bearing on the
    ''' database table of that name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePartsRecords() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for partsStation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepartsStation() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Paired with partsSupplier by name; returns False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepartsSupplier() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for po_detail, so the designer does not write it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepo_detail() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for po_detail_backup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepo_detail_backup() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps po_detail_temp out of generated code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepo_detail_temp() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for po_header regardless of its rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepo_header() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Paired by name with po_header_backup; always False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepo_header_backup() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reports po_history_detail as not to be serialized.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepo_history_detail() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for po_orig_detail.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepo_orig_detail() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for po_orig_header, so the designer leaves it out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepo_orig_header() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for the printer property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeprinter() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Paired by name with pt; returns False every time.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializept() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for pt_Hist, found through the property name by reflection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializept_Hist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for serialValbevex.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeserialValbevex() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps serialMac out of designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeserialMac() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for SHIPPER_REPORT_TABLE regardless of its content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSHIPPER_REPORT_TABLE() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for SHIPPER_STATUS.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSHIPPER_STATUS() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Paired with SHIPPER_SUMMARY_TABLE by name; returns False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSHIPPER_SUMMARY_TABLE() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for station, so designers never write it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializestation() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for station_convert.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializestation_convert() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reports stationHist as not to be serialized.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializestationHist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for users, whatever the table holds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeusers() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for usersHist.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeusersHist() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Paired by name with WIP_TEMP; returns False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWIP_TEMP() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for _CTSB9_00001; the leading underscore is part of the name the lookup must match.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_CTSB9_00001() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for _CTSB9_00002, matched through the same underscore-prefixed name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_CTSB9_00002() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for getMaxDate.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializegetMaxDate() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for getMinDate.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializegetMinDate() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps Shipper_File out of generated designer code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeShipper_File() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for Shipper_File_Body regardless of its rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeShipper_File_Body() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for Shipper_File_Header.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeShipper_File_Header() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Paired with container by name; returns False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecontainer() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for createView, so the designer does not persist that table property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecreateView() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeitem() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for PO; reflection finds it through the property name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePO() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for POLINE.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePOLINE() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reports shipAdd1 as not to be serialized.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeshipAdd1() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False for shipAdd2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeshipAdd2() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Always False for shipAdd3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeshipAdd3() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Pairs by name with a validatePOTransfer property and returns False, so designers leave that
    ''' property out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevalidatePOTransfer() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts to changes in the DataSet's table collection: only a Remove action re-runs InitVars,
    ''' while Add and Refresh, the other CollectionChangeAction values, pass through with no work.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Describes the DataSet to XML schema exporters as a complex type holding one xs:any in the
    ''' DataSet's namespace, and makes sure xs carries the DataSet's own schema: if xs already has a
    ''' schema under that target namespace whose written bytes match, the type is returned with xs
    ''' unchanged; otherwise the schema is added before returning.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A new instance stands in for Me because the function is Shared; it is used only for its
        ' Namespace and serializable schema.
        Dim ds As DorvoNix = New DorvoNix()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The xs:any lets any element of the DataSet's namespace appear inside the returned type.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' With no schema under that namespace in xs, the byte comparison is skipped and the schema
        ' is added below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The DataSet's schema is written to s1 once; each candidate in xs is then written
                ' to s2, which SetLength(0) empties first so bytes of an earlier candidate never
                ' remain.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths mean different schemas, so bytes are compared only on
                    ' equal lengths. Example: both 500 bytes with the first difference at the
                    ' 120th byte; the loop stops after reading it with s1 at Position 120 of 500,
                    ' the test below fails, and the next candidate is tried.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per test, so they stay at the same
                        ' position while the bytes agree.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                        Loop
                        ' s1 at its end ends the search with the type, leaving xs as it was.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                Loop
            Finally
                ' The Finally closes both streams on every way out, including the Return inside
                ' the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema under this namespace or none of them matched; the returned
        ' type is the same in both cases.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler type for row events of AOIQ_Temp; the AOIQ_TempDataTable below declares four events
    ''' with it, so one method can serve all four.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AOIQ_TempRowChangeEventHandler(ByVal sender As Object, ByVal e As AOIQ_TempRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for batch rows: sender plus a batchRowChangeEvent holding the row and its
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub batchRowChangeEventHandler(ByVal sender As Object, ByVal e As batchRowChangeEvent)
    
    ''' <summary>
    ''' Nested in DorvoNix, so code outside names it DorvoNix.cardRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub cardRowChangeEventHandler(ByVal sender As Object, ByVal e As cardRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for card_backup row events; the argument class carries the typed row.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub card_backupRowChangeEventHandler(ByVal sender As Object, ByVal e As card_backupRowChangeEvent)
    
    ''' <summary>
    ''' Fixes the (sender, e) signature for card_Hist row events, with e typed as
    ''' card_HistRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub card_HistRowChangeEventHandler(ByVal sender As Object, ByVal e As card_HistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for cardHist rows, distinct from card_Hist above although the names differ only
    ''' by an underscore.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub cardHistRowChangeEventHandler(ByVal sender As Object, ByVal e As cardHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for component_parts row events; the argument is a
    ''' component_partsRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub component_partsRowChangeEventHandler(ByVal sender As Object, ByVal e As component_partsRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for CTS row events; VB's relaxed delegate conversion also lets a method taking
    ''' (Object, EventArgs) attach, at the cost of the typed row.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CTSRowChangeEventHandler(ByVal sender As Object, ByVal e As CTSRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for defectCatProd row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub defectCatProdRowChangeEventHandler(ByVal sender As Object, ByVal e As defectCatProdRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for defectCatProdHist rows, with a defectCatProdHistRowChangeEvent argument.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub defectCatProdHistRowChangeEventHandler(ByVal sender As Object, ByVal e As defectCatProdHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for defectCatQC row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub defectCatQCRowChangeEventHandler(ByVal sender As Object, ByVal e As defectCatQCRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for defectCatQCHist row events; named
    ''' DorvoNix.defectCatQCHistRowChangeEventHandler from outside the class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub defectCatQCHistRowChangeEventHandler(ByVal sender As Object, ByVal e As defectCatQCHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for defectProd rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub defectProdRowChangeEventHandler(ByVal sender As Object, ByVal e As defectProdRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for defectProdHist row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub defectProdHistRowChangeEventHandler(ByVal sender As Object, ByVal e As defectProdHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for defectQC rows; the argument carries the row and what happened to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub defectQCRowChangeEventHandler(ByVal sender As Object, ByVal e As defectQCRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for defectQCHist row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub defectQCHistRowChangeEventHandler(ByVal sender As Object, ByVal e As defectQCHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for FA_NewPT rows, with an FA_NewPTRowChangeEvent argument.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FA_NewPTRowChangeEventHandler(ByVal sender As Object, ByVal e As FA_NewPTRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for faNo row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub faNoRowChangeEventHandler(ByVal sender As Object, ByVal e As faNoRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for KITTING row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KITTINGRowChangeEventHandler(ByVal sender As Object, ByVal e As KITTINGRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for KMOUNTING rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KMOUNTINGRowChangeEventHandler(ByVal sender As Object, ByVal e As KMOUNTINGRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for KSEQUENCE_DETAIL row events, argument typed to that table's row event
    ''' class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KSEQUENCE_DETAILRowChangeEventHandler(ByVal sender As Object, ByVal e As KSEQUENCE_DETAILRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for KSEQUENCE_HEADER rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KSEQUENCE_HEADERRowChangeEventHandler(ByVal sender As Object, ByVal e As KSEQUENCE_HEADERRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for KSETTINGS row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KSETTINGSRowChangeEventHandler(ByVal sender As Object, ByVal e As KSETTINGSRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for LabelDef rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LabelDefRowChangeEventHandler(ByVal sender As Object, ByVal e As LabelDefRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for LabelDefHist row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LabelDefHistRowChangeEventHandler(ByVal sender As Object, ByVal e As LabelDefHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_action rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_actionRowChangeEventHandler(ByVal sender As Object, ByVal e As log_actionRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_welrevel_serial row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_welrevel_serialRowChangeEventHandler(ByVal sender As Object, ByVal e As log_welrevel_serialRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for log_ATE_error rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_ATE_errorRowChangeEventHandler(ByVal sender As Object, ByVal e As log_ATE_errorRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_BL_Detail row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_BL_DetailRowChangeEventHandler(ByVal sender As Object, ByVal e As log_BL_DetailRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_BL_Detail_Hist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_BL_Detail_HistRowChangeEventHandler(ByVal sender As Object, ByVal e As log_BL_Detail_HistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for log_BL_Header row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_BL_HeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As log_BL_HeaderRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_BL_Header_Hist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_BL_Header_HistRowChangeEventHandler(ByVal sender As Object, ByVal e As log_BL_Header_HistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_CAPA row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_CAPARowChangeEventHandler(ByVal sender As Object, ByVal e As log_CAPARowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for log_card rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_cardRowChangeEventHandler(ByVal sender As Object, ByVal e As log_cardRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_CT_Detail row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_CT_DetailRowChangeEventHandler(ByVal sender As Object, ByVal e As log_CT_DetailRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_CT_Detail_Hist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_CT_Detail_HistRowChangeEventHandler(ByVal sender As Object, ByVal e As log_CT_Detail_HistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for log_CT_Header row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_CT_HeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As log_CT_HeaderRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_CT_Header_Hist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_CT_Header_HistRowChangeEventHandler(ByVal sender As Object, ByVal e As log_CT_Header_HistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_ct_header_temp row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_ct_header_tempRowChangeEventHandler(ByVal sender As Object, ByVal e As log_ct_header_tempRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for log_DA rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_DARowChangeEventHandler(ByVal sender As Object, ByVal e As log_DARowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_label row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_labelRowChangeEventHandler(ByVal sender As Object, ByVal e As log_labelRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_labelHist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_labelHistRowChangeEventHandler(ByVal sender As Object, ByVal e As log_labelHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for log_link row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_linkRowChangeEventHandler(ByVal sender As Object, ByVal e As log_linkRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_linkHist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_linkHistRowChangeEventHandler(ByVal sender As Object, ByVal e As log_linkHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_lot row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_lotRowChangeEventHandler(ByVal sender As Object, ByVal e As log_lotRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for log_pass rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_passRowChangeEventHandler(ByVal sender As Object, ByVal e As log_passRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_pass_serial row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_pass_serialRowChangeEventHandler(ByVal sender As Object, ByVal e As log_pass_serialRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_PreTest_Detail rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_PreTest_DetailRowChangeEventHandler(ByVal sender As Object, ByVal e As log_PreTest_DetailRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for log_repair row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_repairRowChangeEventHandler(ByVal sender As Object, ByVal e As log_repairRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_repair_fa rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_repair_faRowChangeEventHandler(ByVal sender As Object, ByVal e As log_repair_faRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_repair_serial row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_repair_serialRowChangeEventHandler(ByVal sender As Object, ByVal e As log_repair_serialRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for log_serial rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_serialRowChangeEventHandler(ByVal sender As Object, ByVal e As log_serialRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_SH_Detail row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_SH_DetailRowChangeEventHandler(ByVal sender As Object, ByVal e As log_SH_DetailRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_SH_Detail_Hist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_SH_Detail_HistRowChangeEventHandler(ByVal sender As Object, ByVal e As log_SH_Detail_HistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for log_SH_Header row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_SH_HeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As log_SH_HeaderRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for log_SH_Header_Hist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub log_SH_Header_HistRowChangeEventHandler(ByVal sender As Object, ByVal e As log_SH_Header_HistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for lotNo row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub lotNoRowChangeEventHandler(ByVal sender As Object, ByVal e As lotNoRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for LotNumber rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LotNumberRowChangeEventHandler(ByVal sender As Object, ByVal e As LotNumberRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for machine row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub machineRowChangeEventHandler(ByVal sender As Object, ByVal e As machineRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for machineHist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub machineHistRowChangeEventHandler(ByVal sender As Object, ByVal e As machineHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for model row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelRowChangeEventHandler(ByVal sender As Object, ByVal e As modelRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for modelBackup rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelBackupRowChangeEventHandler(ByVal sender As Object, ByVal e As modelBackupRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for modelDim row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelDimRowChangeEventHandler(ByVal sender As Object, ByVal e As modelDimRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for modelDimHist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelDimHistRowChangeEventHandler(ByVal sender As Object, ByVal e As modelDimHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for modelFamily row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelFamilyRowChangeEventHandler(ByVal sender As Object, ByVal e As modelFamilyRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for modelFamilyHist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelFamilyHistRowChangeEventHandler(ByVal sender As Object, ByVal e As modelFamilyHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for modelHierarchy row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelHierarchyRowChangeEventHandler(ByVal sender As Object, ByVal e As modelHierarchyRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for modelHierarchyHist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelHierarchyHistRowChangeEventHandler(ByVal sender As Object, ByVal e As modelHierarchyHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for modelHist row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelHistRowChangeEventHandler(ByVal sender As Object, ByVal e As modelHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for modelRoute rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelRouteRowChangeEventHandler(ByVal sender As Object, ByVal e As modelRouteRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for modelRoute_backup_1 row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelRoute_backup_1RowChangeEventHandler(ByVal sender As Object, ByVal e As modelRoute_backup_1RowChangeEvent)
    
    ''' <summary>
    ''' Handler type for modelRouteHist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelRouteHistRowChangeEventHandler(ByVal sender As Object, ByVal e As modelRouteHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for modelTemp row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelTempRowChangeEventHandler(ByVal sender As Object, ByVal e As modelTempRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for modelType rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As modelTypeRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for modelTypeHist row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub modelTypeHistRowChangeEventHandler(ByVal sender As Object, ByVal e As modelTypeHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for Parts_List rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Parts_ListRowChangeEventHandler(ByVal sender As Object, ByVal e As Parts_ListRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for partsCode row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub partsCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As partsCodeRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for PartsModel rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PartsModelRowChangeEventHandler(ByVal sender As Object, ByVal e As PartsModelRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for PartsPrep row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PartsPrepRowChangeEventHandler(ByVal sender As Object, ByVal e As PartsPrepRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for PartsRecords rows of this in-memory DataSet.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PartsRecordsRowChangeEventHandler(ByVal sender As Object, ByVal e As PartsRecordsRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for partsStation row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub partsStationRowChangeEventHandler(ByVal sender As Object, ByVal e As partsStationRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for partsSupplier rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub partsSupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As partsSupplierRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for po_detail row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub po_detailRowChangeEventHandler(ByVal sender As Object, ByVal e As po_detailRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for po_detail_backup rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub po_detail_backupRowChangeEventHandler(ByVal sender As Object, ByVal e As po_detail_backupRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for po_detail_temp row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub po_detail_tempRowChangeEventHandler(ByVal sender As Object, ByVal e As po_detail_tempRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for po_header rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub po_headerRowChangeEventHandler(ByVal sender As Object, ByVal e As po_headerRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for po_header_backup row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub po_header_backupRowChangeEventHandler(ByVal sender As Object, ByVal e As po_header_backupRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for po_history_detail rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub po_history_detailRowChangeEventHandler(ByVal sender As Object, ByVal e As po_history_detailRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for po_orig_detail row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub po_orig_detailRowChangeEventHandler(ByVal sender As Object, ByVal e As po_orig_detailRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for po_orig_header rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub po_orig_headerRowChangeEventHandler(ByVal sender As Object, ByVal e As po_orig_headerRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for printer row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub printerRowChangeEventHandler(ByVal sender As Object, ByVal e As printerRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for pt row events, argument typed as ptRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ptRowChangeEventHandler(ByVal sender As Object, ByVal e As ptRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for pt_Hist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub pt_HistRowChangeEventHandler(ByVal sender As Object, ByVal e As pt_HistRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for serialValbevex row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub serialValbevexRowChangeEventHandler(ByVal sender As Object, ByVal e As serialValbevexRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for serialMac rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub serialMacRowChangeEventHandler(ByVal sender As Object, ByVal e As serialMacRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for SHIPPER_REPORT_TABLE row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SHIPPER_REPORT_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As SHIPPER_REPORT_TABLERowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for SHIPPER_STATUS rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SHIPPER_STATUSRowChangeEventHandler(ByVal sender As Object, ByVal e As SHIPPER_STATUSRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for SHIPPER_SUMMARY_TABLE row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SHIPPER_SUMMARY_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As SHIPPER_SUMMARY_TABLERowChangeEvent)
    
    ''' <summary>
    ''' Handler type for station rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub stationRowChangeEventHandler(ByVal sender As Object, ByVal e As stationRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for station_convert row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub station_convertRowChangeEventHandler(ByVal sender As Object, ByVal e As station_convertRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for stationHist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub stationHistRowChangeEventHandler(ByVal sender As Object, ByVal e As stationHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for users row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub usersRowChangeEventHandler(ByVal sender As Object, ByVal e As usersRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for usersHist rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub usersHistRowChangeEventHandler(ByVal sender As Object, ByVal e As usersHistRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for WIP_TEMP row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub WIP_TEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As WIP_TEMPRowChangeEvent)
    
    ''' <summary>
    ''' Handler type used by the RowChanging and RowChanged events of _CTSB9_00002DataTable below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _CTSB9_00002RowChangeEventHandler(ByVal sender As Object, ByVal e As _CTSB9_00002RowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for getMaxDate row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub getMaxDateRowChangeEventHandler(ByVal sender As Object, ByVal e As getMaxDateRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for getMinDate rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub getMinDateRowChangeEventHandler(ByVal sender As Object, ByVal e As getMinDateRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for Shipper_File row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Shipper_FileRowChangeEventHandler(ByVal sender As Object, ByVal e As Shipper_FileRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for Shipper_File_Body rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Shipper_File_BodyRowChangeEventHandler(ByVal sender As Object, ByVal e As Shipper_File_BodyRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for Shipper_File_Header row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Shipper_File_HeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As Shipper_File_HeaderRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for container rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub containerRowChangeEventHandler(ByVal sender As Object, ByVal e As containerRowChangeEvent)
    
    ''' <summary>
    ''' Handler type used by itemRowChanging and itemRowChanged of itemDataTable below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub itemRowChangeEventHandler(ByVal sender As Object, ByVal e As itemRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for PO row events, argument typed as PORowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PORowChangeEventHandler(ByVal sender As Object, ByVal e As PORowChangeEvent)
    
    ''' <summary>
    ''' Handler type for POLINE rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub POLINERowChangeEventHandler(ByVal sender As Object, ByVal e As POLINERowChangeEvent)
    
    ''' <summary>
    ''' Handler type for shipAdd1 row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub shipAdd1RowChangeEventHandler(ByVal sender As Object, ByVal e As shipAdd1RowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for shipAdd2 rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub shipAdd2RowChangeEventHandler(ByVal sender As Object, ByVal e As shipAdd2RowChangeEvent)
    
    ''' <summary>
    ''' Handler type for shipAdd3 row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub shipAdd3RowChangeEventHandler(ByVal sender As Object, ByVal e As shipAdd3RowChangeEvent)
    
    ''' <summary>
    ''' Handler type for validatePOTransfer rows, with a validatePOTransferRowChangeEvent argument.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub validatePOTransferRowChangeEventHandler(ByVal sender As Object, ByVal e As validatePOTransferRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class createViewDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Builds the createView table with only its name: no BeginInit, InitClass or EndInit runs
        ''' here, so the table starts with no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "createView"
        End Sub
        
        ''' <summary>
        ''' Copy constructor: takes the name, Prefix and MinimumCapacity from table, and
        ''' CaseSensitive, Locale and Namespace only where table differs from its own DataSet; unset
        ''' ones keep following the DataSet this table joins. table.DataSet is read, so the table
        ''' passed must belong to a DataSet. Columns and rows are not copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString; en-US against en-US keeps the
            ' inherited locale, en-US against fr-FR sets the table's own.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since they are not inherited
            ' from a DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Called as the per-table refresh; for createView it binds no fields, as the existing note
        ''' says.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            'No piece names a column of createView, so there is no column to bind.
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class _CTSB9_00001DataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Cached columns: InitClass creates them, InitVars re-reads them by name, and the Column
        ''' properties below return them.
        ''' </summary>
        Private columnModuleAndFeeder As Global.System.Data.DataColumn
        
        Private columnPartNo As Global.System.Data.DataColumn
        
        Private columnLot As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnDateAndTimeMounted As Global.System.Data.DataColumn
        
        Private columnOperator As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table CTSB9-00001, whose hyphen the class name cannot hold, then adds its six
        ''' columns between BeginInit and EndInit so they are set up as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CTSB9-00001"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor with the same rules as createView's: settings are copied, columns are
        ''' not, and table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Only a locale that differs from the source DataSet's is set on this table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the cached ModuleAndFeeder column, letting callers use it in row indexers
        ''' without spelling the name as a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModuleAndFeederColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleAndFeeder
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached PartNo column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartNo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached Lot column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLot
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached Location column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DateAndTimeMounted column, the table's one Date column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateAndTimeMountedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateAndTimeMounted
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached Operator column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperator
            End Get
        End Property
        
        ''' <summary>
        ''' Re-reads each column field from Columns by name; a missing name leaves Nothing in that
        ''' field, so renaming a column in InitClass needs the same change here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnModuleAndFeeder = MyBase.Columns("ModuleAndFeeder")
            Me.columnPartNo = MyBase.Columns("PartNo")
            Me.columnLot = MyBase.Columns("Lot")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnDateAndTimeMounted = MyBase.Columns("DateAndTimeMounted")
            Me.columnOperator = MyBase.Columns("Operator")
        End Sub
        
        ''' <summary>
        ''' Creates the six columns in order and adds each to Columns right after it is built;
        ''' MappingType.Element writes each as a child element when the table is saved as XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnModuleAndFeeder = New Global.System.Data.DataColumn("ModuleAndFeeder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleAndFeeder)
            Me.columnPartNo = New Global.System.Data.DataColumn("PartNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartNo)
            Me.columnLot = New Global.System.Data.DataColumn("Lot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLot)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            ' DateAndTimeMounted holds Date values; the other five columns hold strings.
            Me.columnDateAndTimeMounted = New Global.System.Data.DataColumn("DateAndTimeMounted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateAndTimeMounted)
            Me.columnOperator = New Global.System.Data.DataColumn("Operator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperator)
            ' MaxLength 2147483647, which is Integer.MaxValue, sets no practical cap on the five
            ' string columns; the Date column is left out because MaxLength concerns text.
            Me.columnModuleAndFeeder.MaxLength = 2147483647
            Me.columnPartNo.MaxLength = 2147483647
            Me.columnLot.MaxLength = 2147483647
            Me.columnLocation.MaxLength = 2147483647
            Me.columnOperator.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' DataTable calls this for each row it creates, so rows of this table come back as
        ''' _CTSB9_00001Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _CTSB9_00001Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable the type of its rows, which it uses where it needs that type, such as
        ''' building arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_CTSB9_00001Row)
        End Function
    End Class
    
    Partial Public Class _CTSB9_00002DataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Names the table CTSB9-00002 and builds it with the same BeginInit, InitClass, EndInit
        ''' order as the 00001 table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CTSB9-00002"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor: name, Prefix and MinimumCapacity always, CaseSensitive, Locale and
        ''' Namespace only when they differ from the source table's DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the cached ModuleAndFeeder column of CTSB9-00002.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModuleAndFeederColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleAndFeeder
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached PartNo column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartNo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached Lot column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLot
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached Location column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached DateAndTimeMounted column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateAndTimeMountedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateAndTimeMounted
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached Operator column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperator
            End Get
        End Property
        
        ''' <summary>
        ''' Event typed with _CTSB9_00002RowChangeEventHandler, so a handler receives the row and
        ''' its DataRowAction in a _CTSB9_00002RowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _CTSB9_00002RowChanging As _CTSB9_00002RowChangeEventHandler
        
        ''' <summary>
        ''' Companion to the Changing event above, with the same handler type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _CTSB9_00002RowChanged As _CTSB9_00002RowChangeEventHandler
    End Class
    
    Partial Public Class AOIQ_TempDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Names the table AOIQ_Temp and builds its columns between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AOIQ_Temp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor for AOIQ_Temp; the table passed must belong to a DataSet because its
        ''' DataSet's settings are read for comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the cached Stage column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStage
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached Qty column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property
        
        ''' <summary>
        ''' All four AOIQ_Temp events share AOIQ_TempRowChangeEventHandler, so one method can handle
        ''' any of them; handlers attach with AddHandler or WithEvents.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AOIQ_TempRowChanging As AOIQ_TempRowChangeEventHandler
        
        ''' <summary>
        ''' Same handler type as AOIQ_TempRowChanging.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AOIQ_TempRowChanged As AOIQ_TempRowChangeEventHandler
        
        ''' <summary>
        ''' Same handler type as the change events above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AOIQ_TempRowDeleting As AOIQ_TempRowChangeEventHandler
        
        ''' <summary>
        ''' Last of the four AOIQ_Temp events, sharing their handler type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AOIQ_TempRowDeleted As AOIQ_TempRowChangeEventHandler
    End Class
    
    Partial Public Class itemDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Names the table item and builds it between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "item"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor for item with the same copying rules as the other tables here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Event typed with itemRowChangeEventHandler; handlers receive an itemRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event itemRowChanging As itemRowChangeEventHandler
        
        ''' <summary>
        ''' Same handler type as itemRowChanging.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event itemRowChanged As itemRowChangeEventHandler
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class component_partsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the row's own table, set once in the constructor.
        ''' </summary>
        Private tablecomponent_parts As component_partsDataTable
        
        ''' <summary>
        ''' DataRowBuilder comes only from DataTable's own row creation, so outside code does not
        ''' build these rows with New; the base constructor links the row to its table, which is
        ''' then cached typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType throws InvalidCastException if the row's table is not a
            ' component_partsDataTable.
            Me.tablecomponent_parts = CType(Me.Table,component_partsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CTSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The row's table, typed as CTSDataTable.
        ''' </summary>
        Private tableCTS As CTSDataTable
        
        ''' <summary>
        ''' Built only through DataTable row creation; the table is cast once and cached for typed
        ''' access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if Me.Table is not a CTSDataTable.
            Me.tableCTS = CType(Me.Table,CTSDataTable)
        End Sub
    End Class
    
    Partial Public Class defectCatProdRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the row's table as defectCatProdDataTable right after the base constructor links
        ''' the row to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException for a table of another type.
            Me.tabledefectCatProd = CType(Me.Table,defectCatProdDataTable)
        End Sub
    End Class
    
    Partial Public Class log_SH_DetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the row's table as log_SH_DetailDataTable once, at creation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' An InvalidCastException here would mean the row belongs to a different table type.
            Me.tablelog_SH_Detail = CType(Me.Table,log_SH_DetailDataTable)
        End Sub
    End Class
    
    Partial Public Class po_headerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row constructor for po_header: the base links the row to its table, then the table is
        ''' cached typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType throws if the table is not a po_headerDataTable.
            Me.tablepo_header = CType(Me.Table,po_headerDataTable)
        End Sub
    End Class
    
    Partial Public Class po_header_backupRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the row's table typed as po_header_backupDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException for any other table type.
            Me.tablepo_header_backup = CType(Me.Table,po_header_backupDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pt_HistRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The row's table, typed as pt_HistDataTable.
        ''' </summary>
        Private tablept_Hist As pt_HistDataTable
        
        ''' <summary>
        ''' Only DataTable row creation supplies the DataRowBuilder; the constructor then caches the
        ''' typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the table is of another type.
            Me.tablept_Hist = CType(Me.Table,pt_HistDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class containerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the container table this row belongs to.
        ''' </summary>
        Private tablecontainer As containerDataTable
        
        ''' <summary>
        ''' Called through DataTable row creation; caches the table as containerDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType fails for a table that is not a containerDataTable.
            Me.tablecontainer = CType(Me.Table,containerDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class itemRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The row's table, typed as itemDataTable.
        ''' </summary>
        Private tableitem As itemDataTable
        
        ''' <summary>
        ''' Built through DataTable row creation; the table is cast once here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' InvalidCastException if the row's table is not an itemDataTable.
            Me.tableitem = CType(Me.Table,itemDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PORow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the row's PO table.
        ''' </summary>
        Private tablePO As PODataTable
        
        ''' <summary>
        ''' Caches the row's table as PODataTable after the base constructor links the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException for a table of another type.
            Me.tablePO = CType(Me.Table,PODataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class POLINERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The row's table, typed as POLINEDataTable.
        ''' </summary>
        Private tablePOLINE As POLINEDataTable
        
        ''' <summary>
        ''' Constructor used by DataTable row creation; it caches the typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType fails if the table is not a POLINEDataTable.
            Me.tablePOLINE = CType(Me.Table,POLINEDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class shipAdd1Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the shipAdd1 table of this row.
        ''' </summary>
        Private tableshipAdd1 As shipAdd1DataTable
        
        ''' <summary>
        ''' Caches the row's table as shipAdd1DataTable at creation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException for any other table type.
            Me.tableshipAdd1 = CType(Me.Table,shipAdd1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class shipAdd2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The row's table, typed as shipAdd2DataTable.
        ''' </summary>
        Private tableshipAdd2 As shipAdd2DataTable
        
        ''' <summary>
        ''' Caches the typed table once, after the base constructor links the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType fails if the table is not a shipAdd2DataTable.
            Me.tableshipAdd2 = CType(Me.Table,shipAdd2DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class shipAdd3Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the row's shipAdd3 table.
        ''' </summary>
        Private tableshipAdd3 As shipAdd3DataTable
        
        ''' <summary>
        ''' Constructor used by DataTable row creation; caches the typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' InvalidCastException if Me.Table is of another type.
            Me.tableshipAdd3 = CType(Me.Table,shipAdd3DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class validatePOTransferRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The row's table, typed as validatePOTransferDataTable.
        ''' </summary>
        Private tablevalidatePOTransfer As validatePOTransferDataTable
        
        ''' <summary>
        ''' Caches the row's table typed after the base constructor links the row to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException for a table that is not a validatePOTransferDataTable.
            Me.tablevalidatePOTransfer = CType(Me.Table,validatePOTransferDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AOIQ_TempRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns; the class stores a reference, not a copy.
        ''' </summary>
        Private eventRow As AOIQ_TempRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action as given, without a null check; DataRowAction, an enum, is
        ''' copied by value, while the row stays a shared reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AOIQ_TempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class batchRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As batchRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the batch row reference and its DataRowAction as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As batchRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class cardRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cardRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the card row and the action; later edits to the row show through the stored
        ''' reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As cardRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class card_backupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As card_backupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the card_backup row and what happened to it; a Nothing row is kept as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As card_backupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class card_HistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As card_HistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the card_Hist row and its DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As card_HistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class cardHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cardHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the cardHist row reference and action unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As cardHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class component_partsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As component_partsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the component_parts row and its action as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As component_partsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CTSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CTSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the CTS row and the DataRowAction, such as Add, Change or Delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CTSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class defectCatProdRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As defectCatProdRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the defectCatProd row reference and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As defectCatProdRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class defectCatProdHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As defectCatProdHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the defectCatProdHist row and action without checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As defectCatProdHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class defectCatQCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As defectCatQCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the defectCatQC row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As defectCatQCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class defectCatQCHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As defectCatQCHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the defectCatQCHist row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As defectCatQCHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class defectProdRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As defectProdRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the defectProd row and its DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As defectProdRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class defectProdHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As defectProdHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the defectProdHist row and action as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As defectProdHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class defectQCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As defectQCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the defectQC row reference and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As defectQCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class defectQCHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As defectQCHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the defectQCHist row and action unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As defectQCHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class FA_NewPTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FA_NewPTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the FA_NewPT row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As FA_NewPTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class faNoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As faNoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the faNo row reference and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As faNoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class KITTINGRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KITTINGRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the KITTING row and its action as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As KITTINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class KMOUNTINGRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KMOUNTINGRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the KMOUNTING row and action without a null check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As KMOUNTINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class KSEQUENCE_DETAILRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KSEQUENCE_DETAILRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the KSEQUENCE_DETAIL row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As KSEQUENCE_DETAILRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class KSEQUENCE_HEADERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KSEQUENCE_HEADERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the KSEQUENCE_HEADER row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As KSEQUENCE_HEADERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class KSETTINGSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KSETTINGSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the KSETTINGS row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As KSETTINGSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class LabelDefRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LabelDefRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the LabelDef row and its DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As LabelDefRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class LabelDefHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LabelDefHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the LabelDefHist row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As LabelDefHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_actionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_actionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_action row and action as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_actionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_welrevel_serialRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_welrevel_serialRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the log_welrevel_serial row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_welrevel_serialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_ATE_errorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_ATE_errorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_ATE_error row reference and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_ATE_errorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_BL_DetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_BL_DetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the log_BL_Detail row and action unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_BL_DetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_BL_Detail_HistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_BL_Detail_HistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_BL_Detail_Hist row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_BL_Detail_HistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_BL_HeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_BL_HeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the log_BL_Header row reference and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_BL_HeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_BL_Header_HistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_BL_Header_HistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_BL_Header_Hist row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_BL_Header_HistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_CAPARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_CAPARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the log_CAPA row and its DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_CAPARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_cardRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_cardRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_card row reference and action as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_cardRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_CT_DetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_CT_DetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the log_CT_Detail row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_CT_DetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_CT_Detail_HistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_CT_Detail_HistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_CT_Detail_Hist row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_CT_Detail_HistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_CT_HeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_CT_HeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the log_CT_Header row reference and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_CT_HeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_CT_Header_HistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_CT_Header_HistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_CT_Header_Hist row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_CT_Header_HistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_ct_header_tempRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_ct_header_tempRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the log_ct_header_temp row and action unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_ct_header_tempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_DARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_DARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_DA row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_DARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_labelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_labelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the log_label row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_labelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_labelHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_labelHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_labelHist row and DataRowAction as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_labelHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_linkRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_linkRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the log_link row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_linkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_linkHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_linkHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_linkHist row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_linkHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_lotRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_lotRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the log_lot row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_lotRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_passRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_passRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_pass row reference and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_passRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_pass_serialRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_pass_serialRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the log_pass_serial row and action as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_pass_serialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_PreTest_DetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_PreTest_DetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_PreTest_Detail row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_PreTest_DetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_repairRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_repairRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the log_repair row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_repairRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_repair_faRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_repair_faRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_repair_fa row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_repair_faRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_repair_serialRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_repair_serialRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the log_repair_serial row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_repair_serialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_serialRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_serialRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_serial row reference and action unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_serialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_SH_DetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_SH_DetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the log_SH_Detail row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_SH_DetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_SH_Detail_HistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_SH_Detail_HistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_SH_Detail_Hist row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_SH_Detail_HistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_SH_HeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_SH_HeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the log_SH_Header row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_SH_HeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class log_SH_Header_HistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As log_SH_Header_HistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the log_SH_Header_Hist row and action as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As log_SH_Header_HistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class lotNoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As lotNoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the lotNo row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As lotNoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class LotNumberRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LotNumberRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the LotNumber row reference and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As LotNumberRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class machineRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As machineRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the machine row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As machineRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class machineHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As machineHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the machineHist row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As machineHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the model row reference and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelBackupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelBackupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the modelBackup row and DataRowAction unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelBackupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelDimRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelDimRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the modelDim row and action as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelDimRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelDimHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelDimHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the modelDimHist row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelDimHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelFamilyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelFamilyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the modelFamily row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelFamilyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelFamilyHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelFamilyHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the modelFamilyHist row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelFamilyHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelHierarchyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelHierarchyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the modelHierarchy row reference and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelHierarchyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelHierarchyHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelHierarchyHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the modelHierarchyHist row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelHierarchyHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the modelHist row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelRouteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelRouteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the modelRoute row reference and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelRouteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelRoute_backup_1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelRoute_backup_1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the modelRoute_backup_1 row and action as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelRoute_backup_1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelRouteHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelRouteHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the modelRouteHist row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelRouteHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelTempRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelTempRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the modelTemp row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelTempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the modelType row and DataRowAction unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class modelTypeHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As modelTypeHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the modelTypeHist row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As modelTypeHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Parts_ListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Parts_ListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the Parts_List row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Parts_ListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class partsCodeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As partsCodeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the partsCode row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As partsCodeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PartsModelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PartsModelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the PartsModel row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PartsModelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PartsPrepRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PartsPrepRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the PartsPrep row reference and action as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PartsPrepRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PartsRecordsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PartsRecordsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the PartsRecords row of this DataSet and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PartsRecordsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class partsStationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As partsStationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the partsStation row reference and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As partsStationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class partsSupplierRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As partsSupplierRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the partsSupplier row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As partsSupplierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class po_detailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As po_detailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the po_detail row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As po_detailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class po_detail_backupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As po_detail_backupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the po_detail_backup row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As po_detail_backupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class po_detail_tempRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As po_detail_tempRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the po_detail_temp row and its action unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As po_detail_tempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class po_headerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As po_headerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the po_header row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As po_headerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class po_header_backupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As po_header_backupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the po_header_backup row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As po_header_backupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class po_history_detailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As po_history_detailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the po_history_detail row and action as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As po_history_detailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class po_orig_detailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As po_orig_detailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the po_orig_detail row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As po_orig_detailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class po_orig_headerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As po_orig_headerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the po_orig_header row reference and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As po_orig_headerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class printerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As printerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the printer row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As printerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ptRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ptRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action given for the pt table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ptRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class pt_HistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As pt_HistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the pt_Hist row reference and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As pt_HistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class serialValbevexRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As serialValbevexRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the serialValbevex row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As serialValbevexRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class serialMacRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As serialMacRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the serialMac row and action unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As serialMacRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SHIPPER_REPORT_TABLERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SHIPPER_REPORT_TABLERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the SHIPPER_REPORT_TABLE row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SHIPPER_REPORT_TABLERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SHIPPER_STATUSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SHIPPER_STATUSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the SHIPPER_STATUS row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SHIPPER_STATUSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SHIPPER_SUMMARY_TABLERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SHIPPER_SUMMARY_TABLERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the SHIPPER_SUMMARY_TABLE row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SHIPPER_SUMMARY_TABLERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class stationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As stationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the station row reference and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As stationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class station_convertRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As station_convertRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the station_convert row and action as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As station_convertRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class stationHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As stationHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the stationHist row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As stationHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class usersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As usersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the users row reference and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As usersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class usersHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As usersHistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the usersHist row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As usersHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class WIP_TEMPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WIP_TEMPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the WIP_TEMP row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As WIP_TEMPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class _CTSB9_00002RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _CTSB9_00002Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Argument built for the _CTSB9_00002 row events declared above; stores the row reference
        ''' and action as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As _CTSB9_00002Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class getMaxDateRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As getMaxDateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the getMaxDate row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As getMaxDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class getMinDateRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As getMinDateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the getMinDate row reference and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As getMinDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Shipper_FileRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Shipper_FileRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the Shipper_File row and action unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Shipper_FileRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Shipper_File_BodyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Shipper_File_BodyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the Shipper_File_Body row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Shipper_File_BodyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Shipper_File_HeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Shipper_File_HeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the Shipper_File_Header row reference and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Shipper_File_HeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class containerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As containerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the container row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As containerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class itemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As itemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Argument type of the item table's events above; keeps the row reference and action as
        ''' given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As itemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action given for the PO table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class POLINERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As POLINERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the POLINE row reference and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As POLINERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class shipAdd1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As shipAdd1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the shipAdd1 row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As shipAdd1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class shipAdd2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As shipAdd2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the shipAdd2 row reference and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As shipAdd2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class shipAdd3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As shipAdd3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the shipAdd3 row and what happened to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As shipAdd3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class validatePOTransferRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As validatePOTransferRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the validatePOTransfer row and its DataRowAction, with no null check on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As validatePOTransferRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
End Class
