Namespace DorvoNixTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _aOIQ_TempTableAdapter As AOIQ_TempTableAdapter
        
        Private _batchTableAdapter As batchTableAdapter
        
        Private _cardTableAdapter As cardTableAdapter
        
        Private _card_backupTableAdapter As card_backupTableAdapter
        
        Private _card_HistTableAdapter As card_HistTableAdapter
        
        Private _cardHistTableAdapter As cardHistTableAdapter
        
        Private _component_partsTableAdapter As component_partsTableAdapter
        
        Private _cTSTableAdapter As CTSTableAdapter
        
        Private _defectCatProdTableAdapter As defectCatProdTableAdapter
        
        Private _defectCatProdHistTableAdapter As defectCatProdHistTableAdapter
        
        Private _defectCatQCTableAdapter As defectCatQCTableAdapter
        
        Private _defectCatQCHistTableAdapter As defectCatQCHistTableAdapter
        
        Private _defectProdTableAdapter As defectProdTableAdapter
        
        Private _defectProdHistTableAdapter As defectProdHistTableAdapter
        
        Private _defectQCTableAdapter As defectQCTableAdapter
        
        Private _defectQCHistTableAdapter As defectQCHistTableAdapter
        
        Private _fA_NewPTTableAdapter As FA_NewPTTableAdapter
        
        Private _faNoTableAdapter As faNoTableAdapter
        
        Private _kITTINGTableAdapter As KITTINGTableAdapter
        
        Private _kMOUNTINGTableAdapter As KMOUNTINGTableAdapter
        
        Private _kSEQUENCE_DETAILTableAdapter As KSEQUENCE_DETAILTableAdapter
        
        Private _kSEQUENCE_HEADERTableAdapter As KSEQUENCE_HEADERTableAdapter
        
        Private _kSETTINGSTableAdapter As KSETTINGSTableAdapter
        
        Private _labelDefTableAdapter As LabelDefTableAdapter
        
        Private _labelDefHistTableAdapter As LabelDefHistTableAdapter
        
        Private _log_actionTableAdapter As log_actionTableAdapter
        
        Private _log_welrevel_serialTableAdapter As log_welrevel_serialTableAdapter
        
        Private _log_ATE_errorTableAdapter As log_ATE_errorTableAdapter
        
        Private _log_BL_DetailTableAdapter As log_BL_DetailTableAdapter
        
        Private _log_BL_Detail_HistTableAdapter As log_BL_Detail_HistTableAdapter
        
        Private _log_BL_HeaderTableAdapter As log_BL_HeaderTableAdapter
        
        Private _log_BL_Header_HistTableAdapter As log_BL_Header_HistTableAdapter
        
        Private _log_CAPATableAdapter As log_CAPATableAdapter
        
        Private _log_cardTableAdapter As log_cardTableAdapter
        
        Private _log_CT_DetailTableAdapter As log_CT_DetailTableAdapter
        
        Private _log_CT_Detail_HistTableAdapter As log_CT_Detail_HistTableAdapter
        
        Private _log_CT_HeaderTableAdapter As log_CT_HeaderTableAdapter
        
        Private _log_CT_Header_HistTableAdapter As log_CT_Header_HistTableAdapter
        
        Private _log_ct_header_tempTableAdapter As log_ct_header_tempTableAdapter
        
        Private _log_DATableAdapter As log_DATableAdapter
        
        Private _log_labelTableAdapter As log_labelTableAdapter
        
        Private _log_labelHistTableAdapter As log_labelHistTableAdapter
        
        Private _log_linkTableAdapter As log_linkTableAdapter
        
        Private _log_linkHistTableAdapter As log_linkHistTableAdapter
        
        Private _log_lotTableAdapter As log_lotTableAdapter
        
        Private _log_passTableAdapter As log_passTableAdapter
        
        Private _log_pass_serialTableAdapter As log_pass_serialTableAdapter
        
        Private _log_PreTest_DetailTableAdapter As log_PreTest_DetailTableAdapter
        
        Private _log_repairTableAdapter As log_repairTableAdapter
        
        Private _log_repair_faTableAdapter As log_repair_faTableAdapter
        
        Private _log_repair_serialTableAdapter As log_repair_serialTableAdapter
        
        Private _log_serialTableAdapter As log_serialTableAdapter
        
        Private _log_SH_DetailTableAdapter As log_SH_DetailTableAdapter
        
        Private _log_SH_Detail_HistTableAdapter As log_SH_Detail_HistTableAdapter
        
        Private _log_SH_HeaderTableAdapter As log_SH_HeaderTableAdapter
        
        Private _log_SH_Header_HistTableAdapter As log_SH_Header_HistTableAdapter
        
        Private _lotNoTableAdapter As lotNoTableAdapter
        
        Private _lotNumberTableAdapter As LotNumberTableAdapter
        
        Private _machineTableAdapter As machineTableAdapter
        
        Private _machineHistTableAdapter As machineHistTableAdapter
        
        Private _modelTableAdapter As modelTableAdapter
        
        Private _modelBackupTableAdapter As modelBackupTableAdapter
        
        Private _modelDimTableAdapter As modelDimTableAdapter
        
        Private _modelDimHistTableAdapter As modelDimHistTableAdapter
        
        Private _modelFamilyTableAdapter As modelFamilyTableAdapter
        
        Private _modelFamilyHistTableAdapter As modelFamilyHistTableAdapter
        
        Private _modelHierarchyTableAdapter As modelHierarchyTableAdapter
        
        Private _modelHierarchyHistTableAdapter As modelHierarchyHistTableAdapter
        
        Private _modelHistTableAdapter As modelHistTableAdapter
        
        Private _modelRouteTableAdapter As modelRouteTableAdapter
        
        Private _modelRoute_backup_1TableAdapter As modelRoute_backup_1TableAdapter
        
        Private _modelRouteHistTableAdapter As modelRouteHistTableAdapter
        
        Private _modelTempTableAdapter As modelTempTableAdapter
        
        Private _modelTypeTableAdapter As modelTypeTableAdapter
        
        Private _modelTypeHistTableAdapter As modelTypeHistTableAdapter
        
        Private _parts_ListTableAdapter As Parts_ListTableAdapter
        
        Private _partsCodeTableAdapter As partsCodeTableAdapter
        
        Private _partsModelTableAdapter As PartsModelTableAdapter
        
        Private _partsPrepTableAdapter As PartsPrepTableAdapter
        
        Private _partsRecordsTableAdapter As PartsRecordsTableAdapter
        
        Private _partsStationTableAdapter As partsStationTableAdapter
        
        Private _partsSupplierTableAdapter As partsSupplierTableAdapter
        
        Private _po_detailTableAdapter As po_detailTableAdapter
        
        Private _po_detail_backupTableAdapter As po_detail_backupTableAdapter
        
        Private _po_detail_tempTableAdapter As po_detail_tempTableAdapter
        
        Private _po_headerTableAdapter As po_headerTableAdapter
        
        Private _po_header_backupTableAdapter As po_header_backupTableAdapter
        
        Private _po_history_detailTableAdapter As po_history_detailTableAdapter
        
        Private _po_orig_detailTableAdapter As po_orig_detailTableAdapter
        
        Private _po_orig_headerTableAdapter As po_orig_headerTableAdapter
        
        Private _printerTableAdapter As printerTableAdapter
        
        Private _ptTableAdapter As ptTableAdapter
        
        Private _pt_HistTableAdapter As pt_HistTableAdapter
        
        Private _serialValbevexTableAdapter As serialValbevexTableAdapter
        
        Private _serialMacTableAdapter As serialMacTableAdapter
        
        Private _sHIPPER_REPORT_TABLETableAdapter As SHIPPER_REPORT_TABLETableAdapter
        
        Private _sHIPPER_STATUSTableAdapter As SHIPPER_STATUSTableAdapter
        
        Private _sHIPPER_SUMMARY_TABLETableAdapter As SHIPPER_SUMMARY_TABLETableAdapter
        
        Private _stationTableAdapter As stationTableAdapter
        
        Private _station_convertTableAdapter As station_convertTableAdapter
        
        Private _stationHistTableAdapter As stationHistTableAdapter
        
        Private _usersTableAdapter As usersTableAdapter
        
        Private _usersHistTableAdapter As usersHistTableAdapter
        
        Private _wIP_TEMPTableAdapter As WIP_TEMPTableAdapter
        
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
