Partial Public Class DorvoNix
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DorvoNix"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DorvoNix.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAOIQ_Temp = New AOIQ_TempDataTable()
        MyBase.Tables.Add(Me.tableAOIQ_Temp)
        Me.tablebatch = New batchDataTable()
        MyBase.Tables.Add(Me.tablebatch)
        Me.tablecard = New cardDataTable()
        MyBase.Tables.Add(Me.tablecard)
        Me.tablecard_backup = New card_backupDataTable()
        MyBase.Tables.Add(Me.tablecard_backup)
        Me.tablecard_Hist = New card_HistDataTable()
        MyBase.Tables.Add(Me.tablecard_Hist)
        Me.tablecardHist = New cardHistDataTable()
        MyBase.Tables.Add(Me.tablecardHist)
        Me.tablecomponent_parts = New component_partsDataTable()
        MyBase.Tables.Add(Me.tablecomponent_parts)
        Me.tableCTS = New CTSDataTable()
        MyBase.Tables.Add(Me.tableCTS)
        Me.tabledefectCatProd = New defectCatProdDataTable()
        MyBase.Tables.Add(Me.tabledefectCatProd)
        Me.tabledefectCatProdHist = New defectCatProdHistDataTable()
        MyBase.Tables.Add(Me.tabledefectCatProdHist)
        Me.tabledefectCatQC = New defectCatQCDataTable()
        MyBase.Tables.Add(Me.tabledefectCatQC)
        Me.tabledefectCatQCHist = New defectCatQCHistDataTable()
        MyBase.Tables.Add(Me.tabledefectCatQCHist)
        Me.tabledefectProd = New defectProdDataTable()
        MyBase.Tables.Add(Me.tabledefectProd)
        Me.tabledefectProdHist = New defectProdHistDataTable()
        MyBase.Tables.Add(Me.tabledefectProdHist)
        Me.tabledefectQC = New defectQCDataTable()
        MyBase.Tables.Add(Me.tabledefectQC)
        Me.tabledefectQCHist = New defectQCHistDataTable()
        MyBase.Tables.Add(Me.tabledefectQCHist)
        Me.tableFA_NewPT = New FA_NewPTDataTable()
        MyBase.Tables.Add(Me.tableFA_NewPT)
        Me.tablefaNo = New faNoDataTable()
        MyBase.Tables.Add(Me.tablefaNo)
        Me.tableKITTING = New KITTINGDataTable()
        MyBase.Tables.Add(Me.tableKITTING)
        Me.tableKMOUNTING = New KMOUNTINGDataTable()
        MyBase.Tables.Add(Me.tableKMOUNTING)
        Me.tableKSEQUENCE_DETAIL = New KSEQUENCE_DETAILDataTable()
        MyBase.Tables.Add(Me.tableKSEQUENCE_DETAIL)
        Me.tableKSEQUENCE_HEADER = New KSEQUENCE_HEADERDataTable()
        MyBase.Tables.Add(Me.tableKSEQUENCE_HEADER)
        Me.tableKSETTINGS = New KSETTINGSDataTable()
        MyBase.Tables.Add(Me.tableKSETTINGS)
        Me.tableLabelDef = New LabelDefDataTable()
        MyBase.Tables.Add(Me.tableLabelDef)
        Me.tableLabelDefHist = New LabelDefHistDataTable()
        MyBase.Tables.Add(Me.tableLabelDefHist)
        Me.tablelog_action = New log_actionDataTable()
        MyBase.Tables.Add(Me.tablelog_action)
        Me.tablelog_welrevel_serial = New log_welrevel_serialDataTable()
        MyBase.Tables.Add(Me.tablelog_welrevel_serial)
        Me.tablelog_ATE_error = New log_ATE_errorDataTable()
        MyBase.Tables.Add(Me.tablelog_ATE_error)
        Me.tablelog_BL_Detail = New log_BL_DetailDataTable()
        MyBase.Tables.Add(Me.tablelog_BL_Detail)
        Me.tablelog_BL_Detail_Hist = New log_BL_Detail_HistDataTable()
        MyBase.Tables.Add(Me.tablelog_BL_Detail_Hist)
        Me.tablelog_BL_Header = New log_BL_HeaderDataTable()
        MyBase.Tables.Add(Me.tablelog_BL_Header)
        Me.tablelog_BL_Header_Hist = New log_BL_Header_HistDataTable()
        MyBase.Tables.Add(Me.tablelog_BL_Header_Hist)
        Me.tablelog_CAPA = New log_CAPADataTable()
        MyBase.Tables.Add(Me.tablelog_CAPA)
        Me.tablelog_card = New log_cardDataTable()
        MyBase.Tables.Add(Me.tablelog_card)
        Me.tablelog_CT_Detail = New log_CT_DetailDataTable()
        MyBase.Tables.Add(Me.tablelog_CT_Detail)
        Me.tablelog_CT_Detail_Hist = New log_CT_Detail_HistDataTable()
        MyBase.Tables.Add(Me.tablelog_CT_Detail_Hist)
        Me.tablelog_CT_Header = New log_CT_HeaderDataTable()
        MyBase.Tables.Add(Me.tablelog_CT_Header)
        Me.tablelog_CT_Header_Hist = New log_CT_Header_HistDataTable()
        MyBase.Tables.Add(Me.tablelog_CT_Header_Hist)
        Me.tablelog_ct_header_temp = New log_ct_header_tempDataTable()
        MyBase.Tables.Add(Me.tablelog_ct_header_temp)
        Me.tablelog_DA = New log_DADataTable()
        MyBase.Tables.Add(Me.tablelog_DA)
        Me.tablelog_label = New log_labelDataTable()
        MyBase.Tables.Add(Me.tablelog_label)
        Me.tablelog_labelHist = New log_labelHistDataTable()
        MyBase.Tables.Add(Me.tablelog_labelHist)
        Me.tablelog_link = New log_linkDataTable()
        MyBase.Tables.Add(Me.tablelog_link)
        Me.tablelog_linkHist = New log_linkHistDataTable()
        MyBase.Tables.Add(Me.tablelog_linkHist)
        Me.tablelog_lot = New log_lotDataTable()
        MyBase.Tables.Add(Me.tablelog_lot)
        Me.tablelog_pass = New log_passDataTable()
        MyBase.Tables.Add(Me.tablelog_pass)
        Me.tablelog_pass_serial = New log_pass_serialDataTable()
        MyBase.Tables.Add(Me.tablelog_pass_serial)
        Me.tablelog_PreTest_Detail = New log_PreTest_DetailDataTable()
        MyBase.Tables.Add(Me.tablelog_PreTest_Detail)
        Me.tablelog_repair = New log_repairDataTable()
        MyBase.Tables.Add(Me.tablelog_repair)
        Me.tablelog_repair_fa = New log_repair_faDataTable()
        MyBase.Tables.Add(Me.tablelog_repair_fa)
        Me.tablelog_repair_serial = New log_repair_serialDataTable()
        MyBase.Tables.Add(Me.tablelog_repair_serial)
        Me.tablelog_serial = New log_serialDataTable()
        MyBase.Tables.Add(Me.tablelog_serial)
        Me.tablelog_SH_Detail = New log_SH_DetailDataTable()
        MyBase.Tables.Add(Me.tablelog_SH_Detail)
        Me.tablelog_SH_Detail_Hist = New log_SH_Detail_HistDataTable()
        MyBase.Tables.Add(Me.tablelog_SH_Detail_Hist)
        Me.tablelog_SH_Header = New log_SH_HeaderDataTable()
        MyBase.Tables.Add(Me.tablelog_SH_Header)
        Me.tablelog_SH_Header_Hist = New log_SH_Header_HistDataTable()
        MyBase.Tables.Add(Me.tablelog_SH_Header_Hist)
        Me.tablelotNo = New lotNoDataTable()
        MyBase.Tables.Add(Me.tablelotNo)
        Me.tableLotNumber = New LotNumberDataTable()
        MyBase.Tables.Add(Me.tableLotNumber)
        Me.tablemachine = New machineDataTable()
        MyBase.Tables.Add(Me.tablemachine)
        Me.tablemachineHist = New machineHistDataTable()
        MyBase.Tables.Add(Me.tablemachineHist)
        Me.tablemodel = New modelDataTable()
        MyBase.Tables.Add(Me.tablemodel)
        Me.tablemodelBackup = New modelBackupDataTable()
        MyBase.Tables.Add(Me.tablemodelBackup)
        Me.tablemodelDim = New modelDimDataTable()
        MyBase.Tables.Add(Me.tablemodelDim)
        Me.tablemodelDimHist = New modelDimHistDataTable()
        MyBase.Tables.Add(Me.tablemodelDimHist)
        Me.tablemodelFamily = New modelFamilyDataTable()
        MyBase.Tables.Add(Me.tablemodelFamily)
        Me.tablemodelFamilyHist = New modelFamilyHistDataTable()
        MyBase.Tables.Add(Me.tablemodelFamilyHist)
        Me.tablemodelHierarchy = New modelHierarchyDataTable()
        MyBase.Tables.Add(Me.tablemodelHierarchy)
        Me.tablemodelHierarchyHist = New modelHierarchyHistDataTable()
        MyBase.Tables.Add(Me.tablemodelHierarchyHist)
        Me.tablemodelHist = New modelHistDataTable()
        MyBase.Tables.Add(Me.tablemodelHist)
        Me.tablemodelRoute = New modelRouteDataTable()
        MyBase.Tables.Add(Me.tablemodelRoute)
        Me.tablemodelRoute_backup_1 = New modelRoute_backup_1DataTable()
        MyBase.Tables.Add(Me.tablemodelRoute_backup_1)
        Me.tablemodelRouteHist = New modelRouteHistDataTable()
        MyBase.Tables.Add(Me.tablemodelRouteHist)
        Me.tablemodelTemp = New modelTempDataTable()
        MyBase.Tables.Add(Me.tablemodelTemp)
        Me.tablemodelType = New modelTypeDataTable()
        MyBase.Tables.Add(Me.tablemodelType)
        Me.tablemodelTypeHist = New modelTypeHistDataTable()
        MyBase.Tables.Add(Me.tablemodelTypeHist)
        Me.tableParts_List = New Parts_ListDataTable()
        MyBase.Tables.Add(Me.tableParts_List)
        Me.tablepartsCode = New partsCodeDataTable()
        MyBase.Tables.Add(Me.tablepartsCode)
        Me.tablePartsModel = New PartsModelDataTable()
        MyBase.Tables.Add(Me.tablePartsModel)
        Me.tablePartsPrep = New PartsPrepDataTable()
        MyBase.Tables.Add(Me.tablePartsPrep)
        Me.tablePartsRecords = New PartsRecordsDataTable()
        MyBase.Tables.Add(Me.tablePartsRecords)
        Me.tablepartsStation = New partsStationDataTable()
        MyBase.Tables.Add(Me.tablepartsStation)
        Me.tablepartsSupplier = New partsSupplierDataTable()
        MyBase.Tables.Add(Me.tablepartsSupplier)
        Me.tablepo_detail = New po_detailDataTable()
        MyBase.Tables.Add(Me.tablepo_detail)
        Me.tablepo_detail_backup = New po_detail_backupDataTable()
        MyBase.Tables.Add(Me.tablepo_detail_backup)
        Me.tablepo_detail_temp = New po_detail_tempDataTable()
        MyBase.Tables.Add(Me.tablepo_detail_temp)
        Me.tablepo_header = New po_headerDataTable()
        MyBase.Tables.Add(Me.tablepo_header)
        Me.tablepo_header_backup = New po_header_backupDataTable()
        MyBase.Tables.Add(Me.tablepo_header_backup)
        Me.tablepo_history_detail = New po_history_detailDataTable()
        MyBase.Tables.Add(Me.tablepo_history_detail)
        Me.tablepo_orig_detail = New po_orig_detailDataTable()
        MyBase.Tables.Add(Me.tablepo_orig_detail)
        Me.tablepo_orig_header = New po_orig_headerDataTable()
        MyBase.Tables.Add(Me.tablepo_orig_header)
        Me.tableprinter = New printerDataTable()
        MyBase.Tables.Add(Me.tableprinter)
        Me.tablept = New ptDataTable()
        MyBase.Tables.Add(Me.tablept)
        Me.tablept_Hist = New pt_HistDataTable()
        MyBase.Tables.Add(Me.tablept_Hist)
        Me.tableserialValbevex = New serialValbevexDataTable()
        MyBase.Tables.Add(Me.tableserialValbevex)
        Me.tableserialMac = New serialMacDataTable()
        MyBase.Tables.Add(Me.tableserialMac)
        Me.tableSHIPPER_REPORT_TABLE = New SHIPPER_REPORT_TABLEDataTable()
        MyBase.Tables.Add(Me.tableSHIPPER_REPORT_TABLE)
        Me.tableSHIPPER_STATUS = New SHIPPER_STATUSDataTable()
        MyBase.Tables.Add(Me.tableSHIPPER_STATUS)
        Me.tableSHIPPER_SUMMARY_TABLE = New SHIPPER_SUMMARY_TABLEDataTable()
        MyBase.Tables.Add(Me.tableSHIPPER_SUMMARY_TABLE)
        Me.tablestation = New stationDataTable()
        MyBase.Tables.Add(Me.tablestation)
        Me.tablestation_convert = New station_convertDataTable()
        MyBase.Tables.Add(Me.tablestation_convert)
        Me.tablestationHist = New stationHistDataTable()
        MyBase.Tables.Add(Me.tablestationHist)
        Me.tableusers = New usersDataTable()
        MyBase.Tables.Add(Me.tableusers)
        Me.tableusersHist = New usersHistDataTable()
        MyBase.Tables.Add(Me.tableusersHist)
        Me.tableWIP_TEMP = New WIP_TEMPDataTable()
        MyBase.Tables.Add(Me.tableWIP_TEMP)
        Me._tableCTSB9_00001 = New _CTSB9_00001DataTable()
        MyBase.Tables.Add(Me._tableCTSB9_00001)
        Me._tableCTSB9_00002 = New _CTSB9_00002DataTable()
        MyBase.Tables.Add(Me._tableCTSB9_00002)
        Me.tablegetMaxDate = New getMaxDateDataTable()
        MyBase.Tables.Add(Me.tablegetMaxDate)
        Me.tablegetMinDate = New getMinDateDataTable()
        MyBase.Tables.Add(Me.tablegetMinDate)
        Me.tableShipper_File = New Shipper_FileDataTable()
        MyBase.Tables.Add(Me.tableShipper_File)
        Me.tableShipper_File_Body = New Shipper_File_BodyDataTable()
        MyBase.Tables.Add(Me.tableShipper_File_Body)
        Me.tableShipper_File_Header = New Shipper_File_HeaderDataTable()
        MyBase.Tables.Add(Me.tableShipper_File_Header)
        Me.tablecontainer = New containerDataTable()
        MyBase.Tables.Add(Me.tablecontainer)
        Me.tablecreateView = New createViewDataTable()
        MyBase.Tables.Add(Me.tablecreateView)
        Me.tableitem = New itemDataTable()
        MyBase.Tables.Add(Me.tableitem)
        Me.tablePO = New PODataTable()
        MyBase.Tables.Add(Me.tablePO)
        Me.tablePOLINE = New POLINEDataTable()
        MyBase.Tables.Add(Me.tablePOLINE)
        Me.tableshipAdd1 = New shipAdd1DataTable()
        MyBase.Tables.Add(Me.tableshipAdd1)
        Me.tableshipAdd2 = New shipAdd2DataTable()
        MyBase.Tables.Add(Me.tableshipAdd2)
        Me.tableshipAdd3 = New shipAdd3DataTable()
        MyBase.Tables.Add(Me.tableshipAdd3)
        Me.tablevalidatePOTransfer = New validatePOTransferDataTable()
        MyBase.Tables.Add(Me.tablevalidatePOTransfer)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAOIQ_Temp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializebatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecard_backup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecard_Hist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecardHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecomponent_parts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCTS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedefectCatProd() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedefectCatProdHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedefectCatQC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedefectCatQCHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedefectProd() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedefectProdHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedefectQC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedefectQCHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFA_NewPT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializefaNo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKITTING() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKMOUNTING() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKSEQUENCE_DETAIL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKSEQUENCE_HEADER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKSETTINGS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLabelDef() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLabelDefHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_action() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_welrevel_serial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_ATE_error() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_BL_Detail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_BL_Detail_Hist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_BL_Header() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_BL_Header_Hist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_CAPA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_card() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_CT_Detail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_CT_Detail_Hist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_CT_Header() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_CT_Header_Hist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_ct_header_temp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_DA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_label() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_labelHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_link() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_linkHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_lot() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_pass() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelog_pass_serial() As Boolean
        Return false
    End Function
    
End Class
