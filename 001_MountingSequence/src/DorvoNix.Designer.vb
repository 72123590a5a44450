'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DorvoNix"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DorvoNix
    Inherits Global.System.Data.DataSet
    
    Private tableAOIQ_Temp As AOIQ_TempDataTable
    
    Private tablebatch As batchDataTable
    
    Private tablecard As cardDataTable
    
    Private tablecard_backup As card_backupDataTable
    
    Private tablecard_Hist As card_HistDataTable
    
    Private tablecardHist As cardHistDataTable
    
    Private tablecomponent_parts As component_partsDataTable
    
    Private tableCTS As CTSDataTable
    
    Private tabledefectCatProd As defectCatProdDataTable
    
    Private tabledefectCatProdHist As defectCatProdHistDataTable
    
    Private tabledefectCatQC As defectCatQCDataTable
    
    Private tabledefectCatQCHist As defectCatQCHistDataTable
    
    Private tabledefectProd As defectProdDataTable
    
    Private tabledefectProdHist As defectProdHistDataTable
    
    Private tabledefectQC As defectQCDataTable
    
    Private tabledefectQCHist As defectQCHistDataTable
    
    Private tableFA_NewPT As FA_NewPTDataTable
    
    Private tablefaNo As faNoDataTable
    
    Private tableKITTING As KITTINGDataTable
    
    Private tableKMOUNTING As KMOUNTINGDataTable
    
    Private tableKSEQUENCE_DETAIL As KSEQUENCE_DETAILDataTable
    
    Private tableKSEQUENCE_HEADER As KSEQUENCE_HEADERDataTable
    
    Private tableKSETTINGS As KSETTINGSDataTable
    
    Private tableLabelDef As LabelDefDataTable
    
    Private tableLabelDefHist As LabelDefHistDataTable
    
    Private tablelog_action As log_actionDataTable
    
    Private tablelog_welrevel_serial As log_welrevel_serialDataTable
    
    Private tablelog_ATE_error As log_ATE_errorDataTable
    
    Private tablelog_BL_Detail As log_BL_DetailDataTable
    
    Private tablelog_BL_Detail_Hist As log_BL_Detail_HistDataTable
    
    Private tablelog_BL_Header As log_BL_HeaderDataTable
    
    Private tablelog_BL_Header_Hist As log_BL_Header_HistDataTable
    
    Private tablelog_CAPA As log_CAPADataTable
    
    Private tablelog_card As log_cardDataTable
    
    Private tablelog_CT_Detail As log_CT_DetailDataTable
    
    Private tablelog_CT_Detail_Hist As log_CT_Detail_HistDataTable
    
    Private tablelog_CT_Header As log_CT_HeaderDataTable
    
    Private tablelog_CT_Header_Hist As log_CT_Header_HistDataTable
    
    Private tablelog_ct_header_temp As log_ct_header_tempDataTable
    
    Private tablelog_DA As log_DADataTable
    
    Private tablelog_label As log_labelDataTable
    
    Private tablelog_labelHist As log_labelHistDataTable
    
    Private tablelog_link As log_linkDataTable
    
    Private tablelog_linkHist As log_linkHistDataTable
    
    Private tablelog_lot As log_lotDataTable
    
    Private tablelog_pass As log_passDataTable
    
    Private tablelog_pass_serial As log_pass_serialDataTable
    
    Private tablelog_PreTest_Detail As log_PreTest_DetailDataTable
    
    Private tablelog_repair As log_repairDataTable
    
    Private tablelog_repair_fa As log_repair_faDataTable
    
    Private tablelog_repair_serial As log_repair_serialDataTable
    
    Private tablelog_serial As log_serialDataTable
    
    Private tablelog_SH_Detail As log_SH_DetailDataTable
    
    Private tablelog_SH_Detail_Hist As log_SH_Detail_HistDataTable
    
    Private tablelog_SH_Header As log_SH_HeaderDataTable
    
    Private tablelog_SH_Header_Hist As log_SH_Header_HistDataTable
    
    Private tablelotNo As lotNoDataTable
    
    Private tableLotNumber As LotNumberDataTable
    
    Private tablemachine As machineDataTable
    
    Private tablemachineHist As machineHistDataTable
    
    Private tablemodel As modelDataTable
    
    Private tablemodelBackup As modelBackupDataTable
    
    Private tablemodelDim As modelDimDataTable
    
    Private tablemodelDimHist As modelDimHistDataTable
    
    Private tablemodelFamily As modelFamilyDataTable
    
    Private tablemodelFamilyHist As modelFamilyHistDataTable
    
    Private tablemodelHierarchy As modelHierarchyDataTable
    
    Private tablemodelHierarchyHist As modelHierarchyHistDataTable
    
    Private tablemodelHist As modelHistDataTable
    
    Private tablemodelRoute As modelRouteDataTable
    
    Private tablemodelRoute_backup_1 As modelRoute_backup_1DataTable
    
    Private tablemodelRouteHist As modelRouteHistDataTable
    
    Private tablemodelTemp As modelTempDataTable
    
    Private tablemodelType As modelTypeDataTable
    
    Private tablemodelTypeHist As modelTypeHistDataTable
    
    Private tableParts_List As Parts_ListDataTable
    
    Private tablepartsCode As partsCodeDataTable
    
    Private tablePartsModel As PartsModelDataTable
    
    Private tablePartsPrep As PartsPrepDataTable
    
    Private tablePartsRecords As PartsRecordsDataTable
    
    Private tablepartsStation As partsStationDataTable
    
    Private tablepartsSupplier As partsSupplierDataTable
    
    Private tablepo_detail As po_detailDataTable
    
    Private tablepo_detail_backup As po_detail_backupDataTable
    
    Private tablepo_detail_temp As po_detail_tempDataTable
    
    Private tablepo_header As po_headerDataTable
    
    Private tablepo_header_backup As po_header_backupDataTable
    
    Private tablepo_history_detail As po_history_detailDataTable
    
    Private tablepo_orig_detail As po_orig_detailDataTable
    
    Private tablepo_orig_header As po_orig_headerDataTable
    
    Private tableprinter As printerDataTable
    
    Private tablept As ptDataTable
    
    Private tablept_Hist As pt_HistDataTable
    
    Private tableserialValbevex As serialValbevexDataTable
    
    Private tableserialMac As serialMacDataTable
    
    Private tableSHIPPER_REPORT_TABLE As SHIPPER_REPORT_TABLEDataTable
    
    Private tableSHIPPER_STATUS As SHIPPER_STATUSDataTable
    
    Private tableSHIPPER_SUMMARY_TABLE As SHIPPER_SUMMARY_TABLEDataTable
    
    Private tablestation As stationDataTable
    
    Private tablestation_convert As station_convertDataTable
    
    Private tablestationHist As stationHistDataTable
    
    Private tableusers As usersDataTable
    
    Private tableusersHist As usersHistDataTable
    
    Private tableWIP_TEMP As WIP_TEMPDataTable
    
    Private _tableCTSB9_00001 As _CTSB9_00001DataTable
    
    Private _tableCTSB9_00002 As _CTSB9_00002DataTable
    
    Private tablegetMaxDate As getMaxDateDataTable
    
    Private tablegetMinDate As getMinDateDataTable
    
    Private tableShipper_File As Shipper_FileDataTable
    
    Private tableShipper_File_Body As Shipper_File_BodyDataTable
    
    Private tableShipper_File_Header As Shipper_File_HeaderDataTable
    
    Private tablecontainer As containerDataTable
    
    Private tablecreateView As createViewDataTable
    
    Private tableitem As itemDataTable
    
    Private tablePO As PODataTable
    
    Private tablePOLINE As POLINEDataTable
    
    Private tableshipAdd1 As shipAdd1DataTable
    
    Private tableshipAdd2 As shipAdd2DataTable
    
    Private tableshipAdd3 As shipAdd3DataTable
    
    Private tablevalidatePOTransfer As validatePOTransferDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
End Class
