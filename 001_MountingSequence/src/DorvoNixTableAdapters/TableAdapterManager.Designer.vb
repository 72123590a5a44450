Option Strict Off
Option Explicit On

Namespace DorvoNixTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._aOIQ_TempTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aOIQ_TempTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aOIQ_TempTableAdapter.Connection
                End If
                If ((Not (Me._batchTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._batchTableAdapter.Connection) Is Nothing)) Then
                    Return Me._batchTableAdapter.Connection
                End If
                If ((Not (Me._cardTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cardTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cardTableAdapter.Connection
                End If
                If ((Not (Me._card_backupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._card_backupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._card_backupTableAdapter.Connection
                End If
                If ((Not (Me._card_HistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._card_HistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._card_HistTableAdapter.Connection
                End If
                If ((Not (Me._cardHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cardHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cardHistTableAdapter.Connection
                End If
                If ((Not (Me._component_partsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._component_partsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._component_partsTableAdapter.Connection
                End If
                If ((Not (Me._cTSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cTSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cTSTableAdapter.Connection
                End If
                If ((Not (Me._defectCatProdTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._defectCatProdTableAdapter.Connection) Is Nothing)) Then
                    Return Me._defectCatProdTableAdapter.Connection
                End If
                If ((Not (Me._defectCatProdHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._defectCatProdHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._defectCatProdHistTableAdapter.Connection
                End If
                If ((Not (Me._defectCatQCTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._defectCatQCTableAdapter.Connection) Is Nothing)) Then
                    Return Me._defectCatQCTableAdapter.Connection
                End If
                If ((Not (Me._defectCatQCHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._defectCatQCHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._defectCatQCHistTableAdapter.Connection
                End If
                If ((Not (Me._defectProdTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._defectProdTableAdapter.Connection) Is Nothing)) Then
                    Return Me._defectProdTableAdapter.Connection
                End If
                If ((Not (Me._defectProdHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._defectProdHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._defectProdHistTableAdapter.Connection
                End If
                If ((Not (Me._defectQCTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._defectQCTableAdapter.Connection) Is Nothing)) Then
                    Return Me._defectQCTableAdapter.Connection
                End If
                If ((Not (Me._defectQCHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._defectQCHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._defectQCHistTableAdapter.Connection
                End If
                If ((Not (Me._fA_NewPTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fA_NewPTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fA_NewPTTableAdapter.Connection
                End If
                If ((Not (Me._faNoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._faNoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._faNoTableAdapter.Connection
                End If
                If ((Not (Me._kITTINGTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kITTINGTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kITTINGTableAdapter.Connection
                End If
                If ((Not (Me._kMOUNTINGTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kMOUNTINGTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kMOUNTINGTableAdapter.Connection
                End If
                If ((Not (Me._kSEQUENCE_DETAILTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kSEQUENCE_DETAILTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kSEQUENCE_DETAILTableAdapter.Connection
                End If
                If ((Not (Me._kSEQUENCE_HEADERTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kSEQUENCE_HEADERTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kSEQUENCE_HEADERTableAdapter.Connection
                End If
                If ((Not (Me._kSETTINGSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kSETTINGSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kSETTINGSTableAdapter.Connection
                End If
                If ((Not (Me._labelDefTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._labelDefTableAdapter.Connection) Is Nothing)) Then
                    Return Me._labelDefTableAdapter.Connection
                End If
                If ((Not (Me._labelDefHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._labelDefHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._labelDefHistTableAdapter.Connection
                End If
                If ((Not (Me._log_actionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_actionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_actionTableAdapter.Connection
                End If
                If ((Not (Me._log_welrevel_serialTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_welrevel_serialTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_welrevel_serialTableAdapter.Connection
                End If
                If ((Not (Me._log_ATE_errorTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_ATE_errorTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_ATE_errorTableAdapter.Connection
                End If
                If ((Not (Me._log_BL_DetailTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_BL_DetailTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_BL_DetailTableAdapter.Connection
                End If
                If ((Not (Me._log_BL_Detail_HistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_BL_Detail_HistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_BL_Detail_HistTableAdapter.Connection
                End If
                If ((Not (Me._log_BL_HeaderTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_BL_HeaderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_BL_HeaderTableAdapter.Connection
                End If
                If ((Not (Me._log_BL_Header_HistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_BL_Header_HistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_BL_Header_HistTableAdapter.Connection
                End If
                If ((Not (Me._log_CAPATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_CAPATableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_CAPATableAdapter.Connection
                End If
                If ((Not (Me._log_cardTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_cardTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_cardTableAdapter.Connection
                End If
                If ((Not (Me._log_CT_DetailTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_CT_DetailTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_CT_DetailTableAdapter.Connection
                End If
                If ((Not (Me._log_CT_Detail_HistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_CT_Detail_HistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_CT_Detail_HistTableAdapter.Connection
                End If
                If ((Not (Me._log_CT_HeaderTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_CT_HeaderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_CT_HeaderTableAdapter.Connection
                End If
                If ((Not (Me._log_CT_Header_HistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_CT_Header_HistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_CT_Header_HistTableAdapter.Connection
                End If
                If ((Not (Me._log_ct_header_tempTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_ct_header_tempTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_ct_header_tempTableAdapter.Connection
                End If
                If ((Not (Me._log_DATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_DATableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_DATableAdapter.Connection
                End If
                If ((Not (Me._log_labelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_labelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_labelTableAdapter.Connection
                End If
                If ((Not (Me._log_labelHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_labelHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_labelHistTableAdapter.Connection
                End If
                If ((Not (Me._log_linkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_linkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_linkTableAdapter.Connection
                End If
                If ((Not (Me._log_linkHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_linkHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_linkHistTableAdapter.Connection
                End If
                If ((Not (Me._log_lotTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_lotTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_lotTableAdapter.Connection
                End If
                If ((Not (Me._log_passTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_passTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_passTableAdapter.Connection
                End If
                If ((Not (Me._log_pass_serialTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_pass_serialTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_pass_serialTableAdapter.Connection
                End If
                If ((Not (Me._log_PreTest_DetailTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_PreTest_DetailTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_PreTest_DetailTableAdapter.Connection
                End If
                If ((Not (Me._log_repairTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_repairTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_repairTableAdapter.Connection
                End If
                If ((Not (Me._log_repair_faTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_repair_faTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_repair_faTableAdapter.Connection
                End If
                If ((Not (Me._log_repair_serialTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_repair_serialTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_repair_serialTableAdapter.Connection
                End If
                If ((Not (Me._log_serialTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_serialTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_serialTableAdapter.Connection
                End If
                If ((Not (Me._log_SH_DetailTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_SH_DetailTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_SH_DetailTableAdapter.Connection
                End If
                If ((Not (Me._log_SH_Detail_HistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_SH_Detail_HistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_SH_Detail_HistTableAdapter.Connection
                End If
                If ((Not (Me._log_SH_HeaderTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_SH_HeaderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_SH_HeaderTableAdapter.Connection
                End If
                If ((Not (Me._log_SH_Header_HistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._log_SH_Header_HistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._log_SH_Header_HistTableAdapter.Connection
                End If
                If ((Not (Me._lotNoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lotNoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lotNoTableAdapter.Connection
                End If
                If ((Not (Me._lotNumberTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lotNumberTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lotNumberTableAdapter.Connection
                End If
                If ((Not (Me._machineTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._machineTableAdapter.Connection) Is Nothing)) Then
                    Return Me._machineTableAdapter.Connection
                End If
                If ((Not (Me._machineHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._machineHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._machineHistTableAdapter.Connection
                End If
                If ((Not (Me._modelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelTableAdapter.Connection
                End If
                If ((Not (Me._modelBackupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelBackupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelBackupTableAdapter.Connection
                End If
                If ((Not (Me._modelDimTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelDimTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelDimTableAdapter.Connection
                End If
                If ((Not (Me._modelDimHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelDimHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelDimHistTableAdapter.Connection
                End If
                If ((Not (Me._modelFamilyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelFamilyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelFamilyTableAdapter.Connection
                End If
                If ((Not (Me._modelFamilyHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelFamilyHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelFamilyHistTableAdapter.Connection
                End If
                If ((Not (Me._modelHierarchyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelHierarchyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelHierarchyTableAdapter.Connection
                End If
                If ((Not (Me._modelHierarchyHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelHierarchyHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelHierarchyHistTableAdapter.Connection
                End If
                If ((Not (Me._modelHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelHistTableAdapter.Connection
                End If
                If ((Not (Me._modelRouteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelRouteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelRouteTableAdapter.Connection
                End If
                If ((Not (Me._modelRoute_backup_1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelRoute_backup_1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelRoute_backup_1TableAdapter.Connection
                End If
                If ((Not (Me._modelRouteHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelRouteHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelRouteHistTableAdapter.Connection
                End If
                If ((Not (Me._modelTempTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelTempTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelTempTableAdapter.Connection
                End If
                If ((Not (Me._modelTypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelTypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelTypeTableAdapter.Connection
                End If
                If ((Not (Me._modelTypeHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelTypeHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelTypeHistTableAdapter.Connection
                End If
                If ((Not (Me._parts_ListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._parts_ListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._parts_ListTableAdapter.Connection
                End If
                If ((Not (Me._partsCodeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._partsCodeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._partsCodeTableAdapter.Connection
                End If
                If ((Not (Me._partsModelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._partsModelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._partsModelTableAdapter.Connection
                End If
                If ((Not (Me._partsPrepTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._partsPrepTableAdapter.Connection) Is Nothing)) Then
                    Return Me._partsPrepTableAdapter.Connection
                End If
                If ((Not (Me._partsRecordsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._partsRecordsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._partsRecordsTableAdapter.Connection
                End If
                If ((Not (Me._partsStationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._partsStationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._partsStationTableAdapter.Connection
                End If
                If ((Not (Me._partsSupplierTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._partsSupplierTableAdapter.Connection) Is Nothing)) Then
                    Return Me._partsSupplierTableAdapter.Connection
                End If
                If ((Not (Me._po_detailTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._po_detailTableAdapter.Connection) Is Nothing)) Then
                    Return Me._po_detailTableAdapter.Connection
                End If
                If ((Not (Me._po_detail_backupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._po_detail_backupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._po_detail_backupTableAdapter.Connection
                End If
                If ((Not (Me._po_detail_tempTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._po_detail_tempTableAdapter.Connection) Is Nothing)) Then
                    Return Me._po_detail_tempTableAdapter.Connection
                End If
                If ((Not (Me._po_headerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._po_headerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._po_headerTableAdapter.Connection
                End If
                If ((Not (Me._po_header_backupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._po_header_backupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._po_header_backupTableAdapter.Connection
                End If
                If ((Not (Me._po_history_detailTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._po_history_detailTableAdapter.Connection) Is Nothing)) Then
                    Return Me._po_history_detailTableAdapter.Connection
                End If
                If ((Not (Me._po_orig_detailTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._po_orig_detailTableAdapter.Connection) Is Nothing)) Then
                    Return Me._po_orig_detailTableAdapter.Connection
                End If
                If ((Not (Me._po_orig_headerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._po_orig_headerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._po_orig_headerTableAdapter.Connection
                End If
                If ((Not (Me._printerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._printerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._printerTableAdapter.Connection
                End If
                If ((Not (Me._ptTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ptTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ptTableAdapter.Connection
                End If
                If ((Not (Me._pt_HistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pt_HistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pt_HistTableAdapter.Connection
                End If
                If ((Not (Me._serialValbevexTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._serialValbevexTableAdapter.Connection) Is Nothing)) Then
                    Return Me._serialValbevexTableAdapter.Connection
                End If
                If ((Not (Me._serialMacTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._serialMacTableAdapter.Connection) Is Nothing)) Then
                    Return Me._serialMacTableAdapter.Connection
                End If
                If ((Not (Me._sHIPPER_REPORT_TABLETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sHIPPER_REPORT_TABLETableAdapter.Connection) Is Nothing)) Then
                    Return Me._sHIPPER_REPORT_TABLETableAdapter.Connection
                End If
                If ((Not (Me._sHIPPER_STATUSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sHIPPER_STATUSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sHIPPER_STATUSTableAdapter.Connection
                End If
                If ((Not (Me._sHIPPER_SUMMARY_TABLETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sHIPPER_SUMMARY_TABLETableAdapter.Connection) Is Nothing)) Then
                    Return Me._sHIPPER_SUMMARY_TABLETableAdapter.Connection
                End If
                If ((Not (Me._stationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stationTableAdapter.Connection
                End If
                If ((Not (Me._station_convertTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._station_convertTableAdapter.Connection) Is Nothing)) Then
                    Return Me._station_convertTableAdapter.Connection
                End If
                If ((Not (Me._stationHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stationHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stationHistTableAdapter.Connection
                End If
                If ((Not (Me._usersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._usersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._usersTableAdapter.Connection
                End If
                If ((Not (Me._usersHistTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._usersHistTableAdapter.Connection) Is Nothing)) Then
                    Return Me._usersHistTableAdapter.Connection
                End If
                If ((Not (Me._wIP_TEMPTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._wIP_TEMPTableAdapter.Connection) Is Nothing)) Then
                    Return Me._wIP_TEMPTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._aOIQ_TempTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._batchTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cardTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._card_backupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._card_HistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cardHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._component_partsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cTSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._defectCatProdTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._defectCatProdHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._defectCatQCTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._defectCatQCHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._defectProdTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._defectProdHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._defectQCTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._defectQCHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fA_NewPTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._faNoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kITTINGTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kMOUNTINGTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kSEQUENCE_DETAILTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kSEQUENCE_HEADERTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kSETTINGSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._labelDefTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._labelDefHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_actionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_welrevel_serialTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_ATE_errorTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_BL_DetailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_BL_Detail_HistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_BL_HeaderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_BL_Header_HistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_CAPATableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_cardTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_CT_DetailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_CT_Detail_HistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_CT_HeaderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_CT_Header_HistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_ct_header_tempTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_DATableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_labelTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_labelHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_linkTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_linkHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_lotTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_passTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_pass_serialTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_PreTest_DetailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_repairTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_repair_faTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_repair_serialTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_serialTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_SH_DetailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_SH_Detail_HistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_SH_HeaderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._log_SH_Header_HistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lotNoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lotNumberTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._machineTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._machineHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelBackupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelDimTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelDimHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelFamilyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelFamilyHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelHierarchyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelHierarchyHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelRouteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelRoute_backup_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelRouteHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelTempTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelTypeHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._parts_ListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._partsCodeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._partsModelTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._partsPrepTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._partsRecordsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._partsStationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._partsSupplierTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._po_detailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._po_detail_backupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._po_detail_tempTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._po_headerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._po_header_backupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._po_history_detailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._po_orig_detailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._po_orig_headerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._printerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ptTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pt_HistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._serialValbevexTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._serialMacTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sHIPPER_REPORT_TABLETableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sHIPPER_STATUSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sHIPPER_SUMMARY_TABLETableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._station_convertTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stationHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._usersHistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._wIP_TEMPTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
