Option Strict Off
Option Explicit On

Namespace DorvoNixTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DorvoNix) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._aOIQ_TempTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._aOIQ_TempTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._batchTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._batchTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cardTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cardTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._card_backupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._card_backupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._card_HistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._card_HistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cardHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cardHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._component_partsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._component_partsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cTSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cTSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defectCatProdTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defectCatProdTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defectCatProdHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defectCatProdHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defectCatQCTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defectCatQCTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defectCatQCHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defectCatQCHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defectProdTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defectProdTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defectProdHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defectProdHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defectQCTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defectQCTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defectQCHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defectQCHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._fA_NewPTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fA_NewPTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._faNoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._faNoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._kITTINGTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kITTINGTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._kMOUNTINGTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kMOUNTINGTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._kSEQUENCE_DETAILTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kSEQUENCE_DETAILTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._kSEQUENCE_HEADERTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kSEQUENCE_HEADERTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._kSETTINGSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kSETTINGSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._labelDefTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._labelDefTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._labelDefHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._labelDefHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_actionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_actionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_welrevel_serialTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_welrevel_serialTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_ATE_errorTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_ATE_errorTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_BL_DetailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_BL_DetailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_BL_Detail_HistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_BL_Detail_HistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_BL_HeaderTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_BL_HeaderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_BL_Header_HistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_BL_Header_HistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_CAPATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_CAPATableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_cardTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_cardTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_CT_DetailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_CT_DetailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_CT_Detail_HistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_CT_Detail_HistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_CT_HeaderTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_CT_HeaderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_CT_Header_HistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_CT_Header_HistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_ct_header_tempTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_ct_header_tempTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_DATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_DATableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_labelTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_labelTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_labelHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_labelHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_linkTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_linkTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_linkHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_linkHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_lotTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_lotTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_passTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_passTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_pass_serialTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_pass_serialTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_PreTest_DetailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_PreTest_DetailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_repairTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_repairTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_repair_faTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_repair_faTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_repair_serialTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_repair_serialTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_serialTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_serialTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_SH_DetailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_SH_DetailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_SH_Detail_HistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_SH_Detail_HistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_SH_HeaderTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_SH_HeaderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._log_SH_Header_HistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._log_SH_Header_HistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._lotNoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lotNoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._lotNumberTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lotNumberTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._machineTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._machineTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._machineHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._machineHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelBackupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelBackupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelDimTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelDimTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelDimHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelDimHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelFamilyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelFamilyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelFamilyHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelFamilyHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelHierarchyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelHierarchyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelHierarchyHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelHierarchyHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelRouteTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelRouteTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelRoute_backup_1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelRoute_backup_1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelRouteHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelRouteHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelTempTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelTempTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._modelTypeHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._modelTypeHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._parts_ListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._parts_ListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._partsCodeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._partsCodeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._partsModelTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._partsModelTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._partsPrepTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._partsPrepTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._partsRecordsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._partsRecordsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._partsStationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._partsStationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._partsSupplierTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._partsSupplierTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._po_detailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._po_detailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._po_detail_backupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._po_detail_backupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._po_detail_tempTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._po_detail_tempTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._po_headerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._po_headerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._po_header_backupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._po_header_backupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._po_history_detailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._po_history_detailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._po_orig_detailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._po_orig_detailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._po_orig_headerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._po_orig_headerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._printerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._printerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ptTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ptTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pt_HistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pt_HistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._serialValbevexTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._serialValbevexTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._serialMacTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._serialMacTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sHIPPER_REPORT_TABLETableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sHIPPER_REPORT_TABLETableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sHIPPER_STATUSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sHIPPER_STATUSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sHIPPER_SUMMARY_TABLETableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sHIPPER_SUMMARY_TABLETableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._stationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._station_convertTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._station_convertTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._stationHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stationHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._usersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._usersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._usersHistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._usersHistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._wIP_TEMPTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._wIP_TEMPTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMan"& _ 
                        "ager TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And  Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._aOIQ_TempTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aOIQ_TempTableAdapter, Me._aOIQ_TempTableAdapter.Connection)
                    Me._aOIQ_TempTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._aOIQ_TempTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._aOIQ_TempTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._aOIQ_TempTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._aOIQ_TempTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._batchTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._batchTableAdapter, Me._batchTableAdapter.Connection)
                    Me._batchTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._batchTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._batchTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._batchTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._batchTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cardTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cardTableAdapter, Me._cardTableAdapter.Connection)
                    Me._cardTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cardTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cardTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cardTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cardTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._card_backupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._card_backupTableAdapter, Me._card_backupTableAdapter.Connection)
                    Me._card_backupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._card_backupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._card_backupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._card_backupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._card_backupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._card_HistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._card_HistTableAdapter, Me._card_HistTableAdapter.Connection)
                    Me._card_HistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._card_HistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._card_HistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._card_HistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._card_HistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cardHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cardHistTableAdapter, Me._cardHistTableAdapter.Connection)
                    Me._cardHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cardHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cardHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cardHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cardHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._component_partsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._component_partsTableAdapter, Me._component_partsTableAdapter.Connection)
                    Me._component_partsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._component_partsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._component_partsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._component_partsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._component_partsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cTSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cTSTableAdapter, Me._cTSTableAdapter.Connection)
                    Me._cTSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cTSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cTSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cTSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cTSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defectCatProdTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defectCatProdTableAdapter, Me._defectCatProdTableAdapter.Connection)
                    Me._defectCatProdTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defectCatProdTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defectCatProdTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defectCatProdTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defectCatProdTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defectCatProdHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defectCatProdHistTableAdapter, Me._defectCatProdHistTableAdapter.Connection)
                    Me._defectCatProdHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defectCatProdHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defectCatProdHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defectCatProdHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defectCatProdHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defectCatQCTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defectCatQCTableAdapter, Me._defectCatQCTableAdapter.Connection)
                    Me._defectCatQCTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defectCatQCTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defectCatQCTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defectCatQCTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defectCatQCTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defectCatQCHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defectCatQCHistTableAdapter, Me._defectCatQCHistTableAdapter.Connection)
                    Me._defectCatQCHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defectCatQCHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defectCatQCHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defectCatQCHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defectCatQCHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defectProdTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defectProdTableAdapter, Me._defectProdTableAdapter.Connection)
                    Me._defectProdTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defectProdTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defectProdTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defectProdTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defectProdTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defectProdHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defectProdHistTableAdapter, Me._defectProdHistTableAdapter.Connection)
                    Me._defectProdHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defectProdHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defectProdHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defectProdHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defectProdHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defectQCTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defectQCTableAdapter, Me._defectQCTableAdapter.Connection)
                    Me._defectQCTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defectQCTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defectQCTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defectQCTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defectQCTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defectQCHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defectQCHistTableAdapter, Me._defectQCHistTableAdapter.Connection)
                    Me._defectQCHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defectQCHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defectQCHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defectQCHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defectQCHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fA_NewPTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fA_NewPTTableAdapter, Me._fA_NewPTTableAdapter.Connection)
                    Me._fA_NewPTTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._fA_NewPTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._fA_NewPTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fA_NewPTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fA_NewPTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._faNoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._faNoTableAdapter, Me._faNoTableAdapter.Connection)
                    Me._faNoTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._faNoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._faNoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._faNoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._faNoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kITTINGTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kITTINGTableAdapter, Me._kITTINGTableAdapter.Connection)
                    Me._kITTINGTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kITTINGTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kITTINGTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kITTINGTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kITTINGTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kMOUNTINGTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kMOUNTINGTableAdapter, Me._kMOUNTINGTableAdapter.Connection)
                    Me._kMOUNTINGTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kMOUNTINGTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kMOUNTINGTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kMOUNTINGTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kMOUNTINGTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kSEQUENCE_DETAILTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kSEQUENCE_DETAILTableAdapter, Me._kSEQUENCE_DETAILTableAdapter.Connection)
                    Me._kSEQUENCE_DETAILTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kSEQUENCE_DETAILTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kSEQUENCE_DETAILTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kSEQUENCE_DETAILTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kSEQUENCE_DETAILTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kSEQUENCE_HEADERTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kSEQUENCE_HEADERTableAdapter, Me._kSEQUENCE_HEADERTableAdapter.Connection)
                    Me._kSEQUENCE_HEADERTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kSEQUENCE_HEADERTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kSEQUENCE_HEADERTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kSEQUENCE_HEADERTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kSEQUENCE_HEADERTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kSETTINGSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kSETTINGSTableAdapter, Me._kSETTINGSTableAdapter.Connection)
                    Me._kSETTINGSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kSETTINGSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kSETTINGSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kSETTINGSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kSETTINGSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._labelDefTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._labelDefTableAdapter, Me._labelDefTableAdapter.Connection)
                    Me._labelDefTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._labelDefTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._labelDefTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._labelDefTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._labelDefTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._labelDefHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._labelDefHistTableAdapter, Me._labelDefHistTableAdapter.Connection)
                    Me._labelDefHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._labelDefHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._labelDefHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._labelDefHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._labelDefHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_actionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_actionTableAdapter, Me._log_actionTableAdapter.Connection)
                    Me._log_actionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_actionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_actionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_actionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_actionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_welrevel_serialTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_welrevel_serialTableAdapter, Me._log_welrevel_serialTableAdapter.Connection)
                    Me._log_welrevel_serialTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_welrevel_serialTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_welrevel_serialTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_welrevel_serialTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_welrevel_serialTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_ATE_errorTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_ATE_errorTableAdapter, Me._log_ATE_errorTableAdapter.Connection)
                    Me._log_ATE_errorTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_ATE_errorTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_ATE_errorTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_ATE_errorTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_ATE_errorTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_BL_DetailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_BL_DetailTableAdapter, Me._log_BL_DetailTableAdapter.Connection)
                    Me._log_BL_DetailTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_BL_DetailTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_BL_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_BL_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_BL_DetailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_BL_Detail_HistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_BL_Detail_HistTableAdapter, Me._log_BL_Detail_HistTableAdapter.Connection)
                    Me._log_BL_Detail_HistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_BL_Detail_HistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_BL_Detail_HistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_BL_Detail_HistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_BL_Detail_HistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_BL_HeaderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_BL_HeaderTableAdapter, Me._log_BL_HeaderTableAdapter.Connection)
                    Me._log_BL_HeaderTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_BL_HeaderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_BL_HeaderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_BL_HeaderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_BL_HeaderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_BL_Header_HistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_BL_Header_HistTableAdapter, Me._log_BL_Header_HistTableAdapter.Connection)
                    Me._log_BL_Header_HistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_BL_Header_HistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_BL_Header_HistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_BL_Header_HistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_BL_Header_HistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_CAPATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_CAPATableAdapter, Me._log_CAPATableAdapter.Connection)
                    Me._log_CAPATableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_CAPATableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_CAPATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_CAPATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_CAPATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_cardTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_cardTableAdapter, Me._log_cardTableAdapter.Connection)
                    Me._log_cardTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_cardTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_cardTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_cardTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_cardTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_CT_DetailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_CT_DetailTableAdapter, Me._log_CT_DetailTableAdapter.Connection)
                    Me._log_CT_DetailTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_CT_DetailTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_CT_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_CT_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_CT_DetailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_CT_Detail_HistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_CT_Detail_HistTableAdapter, Me._log_CT_Detail_HistTableAdapter.Connection)
                    Me._log_CT_Detail_HistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_CT_Detail_HistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_CT_Detail_HistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_CT_Detail_HistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_CT_Detail_HistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_CT_HeaderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_CT_HeaderTableAdapter, Me._log_CT_HeaderTableAdapter.Connection)
                    Me._log_CT_HeaderTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_CT_HeaderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_CT_HeaderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_CT_HeaderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_CT_HeaderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_CT_Header_HistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_CT_Header_HistTableAdapter, Me._log_CT_Header_HistTableAdapter.Connection)
                    Me._log_CT_Header_HistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_CT_Header_HistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_CT_Header_HistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_CT_Header_HistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_CT_Header_HistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_ct_header_tempTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_ct_header_tempTableAdapter, Me._log_ct_header_tempTableAdapter.Connection)
                    Me._log_ct_header_tempTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_ct_header_tempTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_ct_header_tempTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_ct_header_tempTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_ct_header_tempTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_DATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_DATableAdapter, Me._log_DATableAdapter.Connection)
                    Me._log_DATableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_DATableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_DATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_DATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_DATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_labelTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_labelTableAdapter, Me._log_labelTableAdapter.Connection)
                    Me._log_labelTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_labelTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_labelTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_labelTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_labelTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_labelHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_labelHistTableAdapter, Me._log_labelHistTableAdapter.Connection)
                    Me._log_labelHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_labelHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_labelHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_labelHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_labelHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_linkTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_linkTableAdapter, Me._log_linkTableAdapter.Connection)
                    Me._log_linkTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_linkTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_linkTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_linkTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_linkTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_linkHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_linkHistTableAdapter, Me._log_linkHistTableAdapter.Connection)
                    Me._log_linkHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_linkHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_linkHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_linkHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_linkHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_lotTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_lotTableAdapter, Me._log_lotTableAdapter.Connection)
                    Me._log_lotTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_lotTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_lotTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_lotTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_lotTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_passTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_passTableAdapter, Me._log_passTableAdapter.Connection)
                    Me._log_passTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_passTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_passTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_passTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_passTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_pass_serialTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_pass_serialTableAdapter, Me._log_pass_serialTableAdapter.Connection)
                    Me._log_pass_serialTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_pass_serialTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_pass_serialTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_pass_serialTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_pass_serialTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_PreTest_DetailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_PreTest_DetailTableAdapter, Me._log_PreTest_DetailTableAdapter.Connection)
                    Me._log_PreTest_DetailTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_PreTest_DetailTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_PreTest_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_PreTest_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_PreTest_DetailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_repairTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_repairTableAdapter, Me._log_repairTableAdapter.Connection)
                    Me._log_repairTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_repairTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_repairTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_repairTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_repairTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_repair_faTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_repair_faTableAdapter, Me._log_repair_faTableAdapter.Connection)
                    Me._log_repair_faTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_repair_faTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_repair_faTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_repair_faTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_repair_faTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_repair_serialTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_repair_serialTableAdapter, Me._log_repair_serialTableAdapter.Connection)
                    Me._log_repair_serialTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_repair_serialTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_repair_serialTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_repair_serialTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_repair_serialTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_serialTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_serialTableAdapter, Me._log_serialTableAdapter.Connection)
                    Me._log_serialTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_serialTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_serialTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_serialTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_serialTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_SH_DetailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_SH_DetailTableAdapter, Me._log_SH_DetailTableAdapter.Connection)
                    Me._log_SH_DetailTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_SH_DetailTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_SH_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_SH_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_SH_DetailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_SH_Detail_HistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_SH_Detail_HistTableAdapter, Me._log_SH_Detail_HistTableAdapter.Connection)
                    Me._log_SH_Detail_HistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_SH_Detail_HistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_SH_Detail_HistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_SH_Detail_HistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_SH_Detail_HistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_SH_HeaderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_SH_HeaderTableAdapter, Me._log_SH_HeaderTableAdapter.Connection)
                    Me._log_SH_HeaderTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_SH_HeaderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_SH_HeaderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_SH_HeaderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_SH_HeaderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._log_SH_Header_HistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._log_SH_Header_HistTableAdapter, Me._log_SH_Header_HistTableAdapter.Connection)
                    Me._log_SH_Header_HistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._log_SH_Header_HistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._log_SH_Header_HistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._log_SH_Header_HistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._log_SH_Header_HistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lotNoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lotNoTableAdapter, Me._lotNoTableAdapter.Connection)
                    Me._lotNoTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._lotNoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._lotNoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lotNoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lotNoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lotNumberTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lotNumberTableAdapter, Me._lotNumberTableAdapter.Connection)
                    Me._lotNumberTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._lotNumberTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._lotNumberTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lotNumberTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lotNumberTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._machineTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._machineTableAdapter, Me._machineTableAdapter.Connection)
                    Me._machineTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._machineTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._machineTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._machineTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._machineTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._machineHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._machineHistTableAdapter, Me._machineHistTableAdapter.Connection)
                    Me._machineHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._machineHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._machineHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._machineHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._machineHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelTableAdapter, Me._modelTableAdapter.Connection)
                    Me._modelTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelBackupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelBackupTableAdapter, Me._modelBackupTableAdapter.Connection)
                    Me._modelBackupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelBackupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelBackupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelBackupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelBackupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelDimTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelDimTableAdapter, Me._modelDimTableAdapter.Connection)
                    Me._modelDimTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelDimTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelDimTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelDimTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelDimTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelDimHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelDimHistTableAdapter, Me._modelDimHistTableAdapter.Connection)
                    Me._modelDimHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelDimHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelDimHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelDimHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelDimHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelFamilyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelFamilyTableAdapter, Me._modelFamilyTableAdapter.Connection)
                    Me._modelFamilyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelFamilyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelFamilyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelFamilyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelFamilyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelFamilyHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelFamilyHistTableAdapter, Me._modelFamilyHistTableAdapter.Connection)
                    Me._modelFamilyHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelFamilyHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelFamilyHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelFamilyHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelFamilyHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelHierarchyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelHierarchyTableAdapter, Me._modelHierarchyTableAdapter.Connection)
                    Me._modelHierarchyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelHierarchyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelHierarchyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelHierarchyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelHierarchyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelHierarchyHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelHierarchyHistTableAdapter, Me._modelHierarchyHistTableAdapter.Connection)
                    Me._modelHierarchyHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelHierarchyHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelHierarchyHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelHierarchyHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelHierarchyHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelHistTableAdapter, Me._modelHistTableAdapter.Connection)
                    Me._modelHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelRouteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelRouteTableAdapter, Me._modelRouteTableAdapter.Connection)
                    Me._modelRouteTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelRouteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelRouteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelRouteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelRouteTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelRoute_backup_1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelRoute_backup_1TableAdapter, Me._modelRoute_backup_1TableAdapter.Connection)
                    Me._modelRoute_backup_1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelRoute_backup_1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelRoute_backup_1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelRoute_backup_1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelRoute_backup_1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelRouteHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelRouteHistTableAdapter, Me._modelRouteHistTableAdapter.Connection)
                    Me._modelRouteHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelRouteHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelRouteHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelRouteHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelRouteHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelTempTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelTempTableAdapter, Me._modelTempTableAdapter.Connection)
                    Me._modelTempTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelTempTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelTempTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelTempTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelTempTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelTypeTableAdapter, Me._modelTypeTableAdapter.Connection)
                    Me._modelTypeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelTypeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelTypeHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelTypeHistTableAdapter, Me._modelTypeHistTableAdapter.Connection)
                    Me._modelTypeHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._modelTypeHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._modelTypeHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._modelTypeHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelTypeHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._parts_ListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._parts_ListTableAdapter, Me._parts_ListTableAdapter.Connection)
                    Me._parts_ListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._parts_ListTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._parts_ListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._parts_ListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._parts_ListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._partsCodeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._partsCodeTableAdapter, Me._partsCodeTableAdapter.Connection)
                    Me._partsCodeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._partsCodeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._partsCodeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._partsCodeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._partsCodeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._partsModelTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._partsModelTableAdapter, Me._partsModelTableAdapter.Connection)
                    Me._partsModelTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._partsModelTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._partsModelTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._partsModelTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._partsModelTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._partsPrepTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._partsPrepTableAdapter, Me._partsPrepTableAdapter.Connection)
                    Me._partsPrepTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._partsPrepTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._partsPrepTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._partsPrepTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._partsPrepTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._partsRecordsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._partsRecordsTableAdapter, Me._partsRecordsTableAdapter.Connection)
                    Me._partsRecordsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._partsRecordsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._partsRecordsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._partsRecordsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._partsRecordsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._partsStationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._partsStationTableAdapter, Me._partsStationTableAdapter.Connection)
                    Me._partsStationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._partsStationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._partsStationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._partsStationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._partsStationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._partsSupplierTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._partsSupplierTableAdapter, Me._partsSupplierTableAdapter.Connection)
                    Me._partsSupplierTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._partsSupplierTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._partsSupplierTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._partsSupplierTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._partsSupplierTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._po_detailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._po_detailTableAdapter, Me._po_detailTableAdapter.Connection)
                    Me._po_detailTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._po_detailTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._po_detailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._po_detailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._po_detailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._po_detail_backupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._po_detail_backupTableAdapter, Me._po_detail_backupTableAdapter.Connection)
                    Me._po_detail_backupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._po_detail_backupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._po_detail_backupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._po_detail_backupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._po_detail_backupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._po_detail_tempTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._po_detail_tempTableAdapter, Me._po_detail_tempTableAdapter.Connection)
                    Me._po_detail_tempTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._po_detail_tempTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._po_detail_tempTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._po_detail_tempTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._po_detail_tempTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._po_headerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._po_headerTableAdapter, Me._po_headerTableAdapter.Connection)
                    Me._po_headerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._po_headerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._po_headerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._po_headerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._po_headerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._po_header_backupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._po_header_backupTableAdapter, Me._po_header_backupTableAdapter.Connection)
                    Me._po_header_backupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._po_header_backupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._po_header_backupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._po_header_backupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._po_header_backupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._po_history_detailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._po_history_detailTableAdapter, Me._po_history_detailTableAdapter.Connection)
                    Me._po_history_detailTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._po_history_detailTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._po_history_detailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._po_history_detailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._po_history_detailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._po_orig_detailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._po_orig_detailTableAdapter, Me._po_orig_detailTableAdapter.Connection)
                    Me._po_orig_detailTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._po_orig_detailTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._po_orig_detailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._po_orig_detailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._po_orig_detailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._po_orig_headerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._po_orig_headerTableAdapter, Me._po_orig_headerTableAdapter.Connection)
                    Me._po_orig_headerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._po_orig_headerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._po_orig_headerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._po_orig_headerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._po_orig_headerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._printerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._printerTableAdapter, Me._printerTableAdapter.Connection)
                    Me._printerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._printerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._printerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._printerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._printerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ptTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ptTableAdapter, Me._ptTableAdapter.Connection)
                    Me._ptTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ptTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ptTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ptTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ptTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pt_HistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pt_HistTableAdapter, Me._pt_HistTableAdapter.Connection)
                    Me._pt_HistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pt_HistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pt_HistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pt_HistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pt_HistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._serialValbevexTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._serialValbevexTableAdapter, Me._serialValbevexTableAdapter.Connection)
                    Me._serialValbevexTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._serialValbevexTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._serialValbevexTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._serialValbevexTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._serialValbevexTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._serialMacTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._serialMacTableAdapter, Me._serialMacTableAdapter.Connection)
                    Me._serialMacTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._serialMacTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._serialMacTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._serialMacTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._serialMacTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sHIPPER_REPORT_TABLETableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sHIPPER_REPORT_TABLETableAdapter, Me._sHIPPER_REPORT_TABLETableAdapter.Connection)
                    Me._sHIPPER_REPORT_TABLETableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sHIPPER_REPORT_TABLETableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sHIPPER_REPORT_TABLETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sHIPPER_REPORT_TABLETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sHIPPER_REPORT_TABLETableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sHIPPER_STATUSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sHIPPER_STATUSTableAdapter, Me._sHIPPER_STATUSTableAdapter.Connection)
                    Me._sHIPPER_STATUSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sHIPPER_STATUSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sHIPPER_STATUSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sHIPPER_STATUSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sHIPPER_STATUSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sHIPPER_SUMMARY_TABLETableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sHIPPER_SUMMARY_TABLETableAdapter, Me._sHIPPER_SUMMARY_TABLETableAdapter.Connection)
                    Me._sHIPPER_SUMMARY_TABLETableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sHIPPER_SUMMARY_TABLETableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sHIPPER_SUMMARY_TABLETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sHIPPER_SUMMARY_TABLETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sHIPPER_SUMMARY_TABLETableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stationTableAdapter, Me._stationTableAdapter.Connection)
                    Me._stationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._station_convertTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._station_convertTableAdapter, Me._station_convertTableAdapter.Connection)
                    Me._station_convertTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._station_convertTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._station_convertTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._station_convertTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._station_convertTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stationHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stationHistTableAdapter, Me._stationHistTableAdapter.Connection)
                    Me._stationHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stationHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stationHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stationHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stationHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._usersTableAdapter, Me._usersTableAdapter.Connection)
                    Me._usersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._usersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._usersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._usersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._usersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._usersHistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._usersHistTableAdapter, Me._usersHistTableAdapter.Connection)
                    Me._usersHistTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._usersHistTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._usersHistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._usersHistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._usersHistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._wIP_TEMPTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._wIP_TEMPTableAdapter, Me._wIP_TEMPTableAdapter.Connection)
                    Me._wIP_TEMPTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._wIP_TEMPTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._wIP_TEMPTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._wIP_TEMPTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._wIP_TEMPTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1)  As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1)  As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1)  As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._aOIQ_TempTableAdapter) Is Nothing) Then
                    Me._aOIQ_TempTableAdapter.Connection = CType(revertConnections(Me._aOIQ_TempTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._aOIQ_TempTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._batchTableAdapter) Is Nothing) Then
                    Me._batchTableAdapter.Connection = CType(revertConnections(Me._batchTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._batchTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cardTableAdapter) Is Nothing) Then
                    Me._cardTableAdapter.Connection = CType(revertConnections(Me._cardTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cardTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._card_backupTableAdapter) Is Nothing) Then
                    Me._card_backupTableAdapter.Connection = CType(revertConnections(Me._card_backupTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._card_backupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._card_HistTableAdapter) Is Nothing) Then
                    Me._card_HistTableAdapter.Connection = CType(revertConnections(Me._card_HistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._card_HistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cardHistTableAdapter) Is Nothing) Then
                    Me._cardHistTableAdapter.Connection = CType(revertConnections(Me._cardHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cardHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._component_partsTableAdapter) Is Nothing) Then
                    Me._component_partsTableAdapter.Connection = CType(revertConnections(Me._component_partsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._component_partsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cTSTableAdapter) Is Nothing) Then
                    Me._cTSTableAdapter.Connection = CType(revertConnections(Me._cTSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cTSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._defectCatProdTableAdapter) Is Nothing) Then
                    Me._defectCatProdTableAdapter.Connection = CType(revertConnections(Me._defectCatProdTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defectCatProdTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._defectCatProdHistTableAdapter) Is Nothing) Then
                    Me._defectCatProdHistTableAdapter.Connection = CType(revertConnections(Me._defectCatProdHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defectCatProdHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._defectCatQCTableAdapter) Is Nothing) Then
                    Me._defectCatQCTableAdapter.Connection = CType(revertConnections(Me._defectCatQCTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defectCatQCTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._defectCatQCHistTableAdapter) Is Nothing) Then
                    Me._defectCatQCHistTableAdapter.Connection = CType(revertConnections(Me._defectCatQCHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defectCatQCHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._defectProdTableAdapter) Is Nothing) Then
                    Me._defectProdTableAdapter.Connection = CType(revertConnections(Me._defectProdTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defectProdTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._defectProdHistTableAdapter) Is Nothing) Then
                    Me._defectProdHistTableAdapter.Connection = CType(revertConnections(Me._defectProdHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defectProdHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._defectQCTableAdapter) Is Nothing) Then
                    Me._defectQCTableAdapter.Connection = CType(revertConnections(Me._defectQCTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defectQCTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._defectQCHistTableAdapter) Is Nothing) Then
                    Me._defectQCHistTableAdapter.Connection = CType(revertConnections(Me._defectQCHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defectQCHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fA_NewPTTableAdapter) Is Nothing) Then
                    Me._fA_NewPTTableAdapter.Connection = CType(revertConnections(Me._fA_NewPTTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._fA_NewPTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._faNoTableAdapter) Is Nothing) Then
                    Me._faNoTableAdapter.Connection = CType(revertConnections(Me._faNoTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._faNoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kITTINGTableAdapter) Is Nothing) Then
                    Me._kITTINGTableAdapter.Connection = CType(revertConnections(Me._kITTINGTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kITTINGTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kMOUNTINGTableAdapter) Is Nothing) Then
                    Me._kMOUNTINGTableAdapter.Connection = CType(revertConnections(Me._kMOUNTINGTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kMOUNTINGTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kSEQUENCE_DETAILTableAdapter) Is Nothing) Then
                    Me._kSEQUENCE_DETAILTableAdapter.Connection = CType(revertConnections(Me._kSEQUENCE_DETAILTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kSEQUENCE_DETAILTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kSEQUENCE_HEADERTableAdapter) Is Nothing) Then
                    Me._kSEQUENCE_HEADERTableAdapter.Connection = CType(revertConnections(Me._kSEQUENCE_HEADERTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kSEQUENCE_HEADERTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kSETTINGSTableAdapter) Is Nothing) Then
                    Me._kSETTINGSTableAdapter.Connection = CType(revertConnections(Me._kSETTINGSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kSETTINGSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._labelDefTableAdapter) Is Nothing) Then
                    Me._labelDefTableAdapter.Connection = CType(revertConnections(Me._labelDefTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._labelDefTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._labelDefHistTableAdapter) Is Nothing) Then
                    Me._labelDefHistTableAdapter.Connection = CType(revertConnections(Me._labelDefHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._labelDefHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_actionTableAdapter) Is Nothing) Then
                    Me._log_actionTableAdapter.Connection = CType(revertConnections(Me._log_actionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_actionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_welrevel_serialTableAdapter) Is Nothing) Then
                    Me._log_welrevel_serialTableAdapter.Connection = CType(revertConnections(Me._log_welrevel_serialTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_welrevel_serialTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_ATE_errorTableAdapter) Is Nothing) Then
                    Me._log_ATE_errorTableAdapter.Connection = CType(revertConnections(Me._log_ATE_errorTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_ATE_errorTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_BL_DetailTableAdapter) Is Nothing) Then
                    Me._log_BL_DetailTableAdapter.Connection = CType(revertConnections(Me._log_BL_DetailTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_BL_DetailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_BL_Detail_HistTableAdapter) Is Nothing) Then
                    Me._log_BL_Detail_HistTableAdapter.Connection = CType(revertConnections(Me._log_BL_Detail_HistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_BL_Detail_HistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_BL_HeaderTableAdapter) Is Nothing) Then
                    Me._log_BL_HeaderTableAdapter.Connection = CType(revertConnections(Me._log_BL_HeaderTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_BL_HeaderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_BL_Header_HistTableAdapter) Is Nothing) Then
                    Me._log_BL_Header_HistTableAdapter.Connection = CType(revertConnections(Me._log_BL_Header_HistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_BL_Header_HistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_CAPATableAdapter) Is Nothing) Then
                    Me._log_CAPATableAdapter.Connection = CType(revertConnections(Me._log_CAPATableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_CAPATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_cardTableAdapter) Is Nothing) Then
                    Me._log_cardTableAdapter.Connection = CType(revertConnections(Me._log_cardTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_cardTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_CT_DetailTableAdapter) Is Nothing) Then
                    Me._log_CT_DetailTableAdapter.Connection = CType(revertConnections(Me._log_CT_DetailTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_CT_DetailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_CT_Detail_HistTableAdapter) Is Nothing) Then
                    Me._log_CT_Detail_HistTableAdapter.Connection = CType(revertConnections(Me._log_CT_Detail_HistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_CT_Detail_HistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_CT_HeaderTableAdapter) Is Nothing) Then
                    Me._log_CT_HeaderTableAdapter.Connection = CType(revertConnections(Me._log_CT_HeaderTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_CT_HeaderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_CT_Header_HistTableAdapter) Is Nothing) Then
                    Me._log_CT_Header_HistTableAdapter.Connection = CType(revertConnections(Me._log_CT_Header_HistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_CT_Header_HistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_ct_header_tempTableAdapter) Is Nothing) Then
                    Me._log_ct_header_tempTableAdapter.Connection = CType(revertConnections(Me._log_ct_header_tempTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_ct_header_tempTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_DATableAdapter) Is Nothing) Then
                    Me._log_DATableAdapter.Connection = CType(revertConnections(Me._log_DATableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_DATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_labelTableAdapter) Is Nothing) Then
                    Me._log_labelTableAdapter.Connection = CType(revertConnections(Me._log_labelTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_labelTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_labelHistTableAdapter) Is Nothing) Then
                    Me._log_labelHistTableAdapter.Connection = CType(revertConnections(Me._log_labelHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_labelHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_linkTableAdapter) Is Nothing) Then
                    Me._log_linkTableAdapter.Connection = CType(revertConnections(Me._log_linkTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_linkTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_linkHistTableAdapter) Is Nothing) Then
                    Me._log_linkHistTableAdapter.Connection = CType(revertConnections(Me._log_linkHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_linkHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_lotTableAdapter) Is Nothing) Then
                    Me._log_lotTableAdapter.Connection = CType(revertConnections(Me._log_lotTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_lotTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_passTableAdapter) Is Nothing) Then
                    Me._log_passTableAdapter.Connection = CType(revertConnections(Me._log_passTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_passTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_pass_serialTableAdapter) Is Nothing) Then
                    Me._log_pass_serialTableAdapter.Connection = CType(revertConnections(Me._log_pass_serialTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_pass_serialTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_PreTest_DetailTableAdapter) Is Nothing) Then
                    Me._log_PreTest_DetailTableAdapter.Connection = CType(revertConnections(Me._log_PreTest_DetailTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_PreTest_DetailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_repairTableAdapter) Is Nothing) Then
                    Me._log_repairTableAdapter.Connection = CType(revertConnections(Me._log_repairTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_repairTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_repair_faTableAdapter) Is Nothing) Then
                    Me._log_repair_faTableAdapter.Connection = CType(revertConnections(Me._log_repair_faTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_repair_faTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_repair_serialTableAdapter) Is Nothing) Then
                    Me._log_repair_serialTableAdapter.Connection = CType(revertConnections(Me._log_repair_serialTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_repair_serialTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_serialTableAdapter) Is Nothing) Then
                    Me._log_serialTableAdapter.Connection = CType(revertConnections(Me._log_serialTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_serialTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_SH_DetailTableAdapter) Is Nothing) Then
                    Me._log_SH_DetailTableAdapter.Connection = CType(revertConnections(Me._log_SH_DetailTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_SH_DetailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_SH_Detail_HistTableAdapter) Is Nothing) Then
                    Me._log_SH_Detail_HistTableAdapter.Connection = CType(revertConnections(Me._log_SH_Detail_HistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_SH_Detail_HistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_SH_HeaderTableAdapter) Is Nothing) Then
                    Me._log_SH_HeaderTableAdapter.Connection = CType(revertConnections(Me._log_SH_HeaderTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_SH_HeaderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._log_SH_Header_HistTableAdapter) Is Nothing) Then
                    Me._log_SH_Header_HistTableAdapter.Connection = CType(revertConnections(Me._log_SH_Header_HistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._log_SH_Header_HistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lotNoTableAdapter) Is Nothing) Then
                    Me._lotNoTableAdapter.Connection = CType(revertConnections(Me._lotNoTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._lotNoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lotNumberTableAdapter) Is Nothing) Then
                    Me._lotNumberTableAdapter.Connection = CType(revertConnections(Me._lotNumberTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._lotNumberTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._machineTableAdapter) Is Nothing) Then
                    Me._machineTableAdapter.Connection = CType(revertConnections(Me._machineTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._machineTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._machineHistTableAdapter) Is Nothing) Then
                    Me._machineHistTableAdapter.Connection = CType(revertConnections(Me._machineHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._machineHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelTableAdapter) Is Nothing) Then
                    Me._modelTableAdapter.Connection = CType(revertConnections(Me._modelTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelBackupTableAdapter) Is Nothing) Then
                    Me._modelBackupTableAdapter.Connection = CType(revertConnections(Me._modelBackupTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelBackupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelDimTableAdapter) Is Nothing) Then
                    Me._modelDimTableAdapter.Connection = CType(revertConnections(Me._modelDimTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelDimTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelDimHistTableAdapter) Is Nothing) Then
                    Me._modelDimHistTableAdapter.Connection = CType(revertConnections(Me._modelDimHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelDimHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelFamilyTableAdapter) Is Nothing) Then
                    Me._modelFamilyTableAdapter.Connection = CType(revertConnections(Me._modelFamilyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelFamilyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelFamilyHistTableAdapter) Is Nothing) Then
                    Me._modelFamilyHistTableAdapter.Connection = CType(revertConnections(Me._modelFamilyHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelFamilyHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelHierarchyTableAdapter) Is Nothing) Then
                    Me._modelHierarchyTableAdapter.Connection = CType(revertConnections(Me._modelHierarchyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelHierarchyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelHierarchyHistTableAdapter) Is Nothing) Then
                    Me._modelHierarchyHistTableAdapter.Connection = CType(revertConnections(Me._modelHierarchyHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelHierarchyHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelHistTableAdapter) Is Nothing) Then
                    Me._modelHistTableAdapter.Connection = CType(revertConnections(Me._modelHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelRouteTableAdapter) Is Nothing) Then
                    Me._modelRouteTableAdapter.Connection = CType(revertConnections(Me._modelRouteTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelRouteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelRoute_backup_1TableAdapter) Is Nothing) Then
                    Me._modelRoute_backup_1TableAdapter.Connection = CType(revertConnections(Me._modelRoute_backup_1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelRoute_backup_1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelRouteHistTableAdapter) Is Nothing) Then
                    Me._modelRouteHistTableAdapter.Connection = CType(revertConnections(Me._modelRouteHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelRouteHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelTempTableAdapter) Is Nothing) Then
                    Me._modelTempTableAdapter.Connection = CType(revertConnections(Me._modelTempTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelTempTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelTypeTableAdapter) Is Nothing) Then
                    Me._modelTypeTableAdapter.Connection = CType(revertConnections(Me._modelTypeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelTypeHistTableAdapter) Is Nothing) Then
                    Me._modelTypeHistTableAdapter.Connection = CType(revertConnections(Me._modelTypeHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._modelTypeHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._parts_ListTableAdapter) Is Nothing) Then
                    Me._parts_ListTableAdapter.Connection = CType(revertConnections(Me._parts_ListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._parts_ListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._partsCodeTableAdapter) Is Nothing) Then
                    Me._partsCodeTableAdapter.Connection = CType(revertConnections(Me._partsCodeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._partsCodeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._partsModelTableAdapter) Is Nothing) Then
                    Me._partsModelTableAdapter.Connection = CType(revertConnections(Me._partsModelTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._partsModelTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._partsPrepTableAdapter) Is Nothing) Then
                    Me._partsPrepTableAdapter.Connection = CType(revertConnections(Me._partsPrepTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._partsPrepTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._partsRecordsTableAdapter) Is Nothing) Then
                    Me._partsRecordsTableAdapter.Connection = CType(revertConnections(Me._partsRecordsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._partsRecordsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._partsStationTableAdapter) Is Nothing) Then
                    Me._partsStationTableAdapter.Connection = CType(revertConnections(Me._partsStationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._partsStationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._partsSupplierTableAdapter) Is Nothing) Then
                    Me._partsSupplierTableAdapter.Connection = CType(revertConnections(Me._partsSupplierTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._partsSupplierTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._po_detailTableAdapter) Is Nothing) Then
                    Me._po_detailTableAdapter.Connection = CType(revertConnections(Me._po_detailTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._po_detailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._po_detail_backupTableAdapter) Is Nothing) Then
                    Me._po_detail_backupTableAdapter.Connection = CType(revertConnections(Me._po_detail_backupTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._po_detail_backupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._po_detail_tempTableAdapter) Is Nothing) Then
                    Me._po_detail_tempTableAdapter.Connection = CType(revertConnections(Me._po_detail_tempTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._po_detail_tempTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._po_headerTableAdapter) Is Nothing) Then
                    Me._po_headerTableAdapter.Connection = CType(revertConnections(Me._po_headerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._po_headerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._po_header_backupTableAdapter) Is Nothing) Then
                    Me._po_header_backupTableAdapter.Connection = CType(revertConnections(Me._po_header_backupTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._po_header_backupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._po_history_detailTableAdapter) Is Nothing) Then
                    Me._po_history_detailTableAdapter.Connection = CType(revertConnections(Me._po_history_detailTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._po_history_detailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._po_orig_detailTableAdapter) Is Nothing) Then
                    Me._po_orig_detailTableAdapter.Connection = CType(revertConnections(Me._po_orig_detailTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._po_orig_detailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._po_orig_headerTableAdapter) Is Nothing) Then
                    Me._po_orig_headerTableAdapter.Connection = CType(revertConnections(Me._po_orig_headerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._po_orig_headerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._printerTableAdapter) Is Nothing) Then
                    Me._printerTableAdapter.Connection = CType(revertConnections(Me._printerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._printerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ptTableAdapter) Is Nothing) Then
                    Me._ptTableAdapter.Connection = CType(revertConnections(Me._ptTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ptTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pt_HistTableAdapter) Is Nothing) Then
                    Me._pt_HistTableAdapter.Connection = CType(revertConnections(Me._pt_HistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pt_HistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._serialValbevexTableAdapter) Is Nothing) Then
                    Me._serialValbevexTableAdapter.Connection = CType(revertConnections(Me._serialValbevexTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._serialValbevexTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._serialMacTableAdapter) Is Nothing) Then
                    Me._serialMacTableAdapter.Connection = CType(revertConnections(Me._serialMacTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._serialMacTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sHIPPER_REPORT_TABLETableAdapter) Is Nothing) Then
                    Me._sHIPPER_REPORT_TABLETableAdapter.Connection = CType(revertConnections(Me._sHIPPER_REPORT_TABLETableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sHIPPER_REPORT_TABLETableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sHIPPER_STATUSTableAdapter) Is Nothing) Then
                    Me._sHIPPER_STATUSTableAdapter.Connection = CType(revertConnections(Me._sHIPPER_STATUSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sHIPPER_STATUSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sHIPPER_SUMMARY_TABLETableAdapter) Is Nothing) Then
                    Me._sHIPPER_SUMMARY_TABLETableAdapter.Connection = CType(revertConnections(Me._sHIPPER_SUMMARY_TABLETableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sHIPPER_SUMMARY_TABLETableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stationTableAdapter) Is Nothing) Then
                    Me._stationTableAdapter.Connection = CType(revertConnections(Me._stationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._station_convertTableAdapter) Is Nothing) Then
                    Me._station_convertTableAdapter.Connection = CType(revertConnections(Me._station_convertTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._station_convertTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stationHistTableAdapter) Is Nothing) Then
                    Me._stationHistTableAdapter.Connection = CType(revertConnections(Me._stationHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stationHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    Me._usersTableAdapter.Connection = CType(revertConnections(Me._usersTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._usersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._usersHistTableAdapter) Is Nothing) Then
                    Me._usersHistTableAdapter.Connection = CType(revertConnections(Me._usersHistTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._usersHistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._wIP_TEMPTableAdapter) Is Nothing) Then
                    Me._wIP_TEMPTableAdapter.Connection = CType(revertConnections(Me._wIP_TEMPTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._wIP_TEMPTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1)  As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
    End Class
End Namespace
