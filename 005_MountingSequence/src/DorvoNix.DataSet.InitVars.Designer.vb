Option Strict Off
Option Explicit On

Partial Public Class DorvoNix
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAOIQ_Temp = CType(MyBase.Tables("AOIQ_Temp"),AOIQ_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAOIQ_Temp) Is Nothing) Then
                Me.tableAOIQ_Temp.InitVars
            End If
        End If
        Me.tablebatch = CType(MyBase.Tables("batch"),batchDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebatch) Is Nothing) Then
                Me.tablebatch.InitVars
            End If
        End If
        Me.tablecard = CType(MyBase.Tables("card"),cardDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecard) Is Nothing) Then
                Me.tablecard.InitVars
            End If
        End If
        Me.tablecard_backup = CType(MyBase.Tables("card_backup"),card_backupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecard_backup) Is Nothing) Then
                Me.tablecard_backup.InitVars
            End If
        End If
        Me.tablecard_Hist = CType(MyBase.Tables("card_Hist"),card_HistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecard_Hist) Is Nothing) Then
                Me.tablecard_Hist.InitVars
            End If
        End If
        Me.tablecardHist = CType(MyBase.Tables("cardHist"),cardHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecardHist) Is Nothing) Then
                Me.tablecardHist.InitVars
            End If
        End If
        Me.tablecomponent_parts = CType(MyBase.Tables("component_parts"),component_partsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomponent_parts) Is Nothing) Then
                Me.tablecomponent_parts.InitVars
            End If
        End If
        Me.tableCTS = CType(MyBase.Tables("CTS"),CTSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCTS) Is Nothing) Then
                Me.tableCTS.InitVars
            End If
        End If
        Me.tabledefectCatProd = CType(MyBase.Tables("defectCatProd"),defectCatProdDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefectCatProd) Is Nothing) Then
                Me.tabledefectCatProd.InitVars
            End If
        End If
        Me.tabledefectCatProdHist = CType(MyBase.Tables("defectCatProdHist"),defectCatProdHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefectCatProdHist) Is Nothing) Then
                Me.tabledefectCatProdHist.InitVars
            End If
        End If
        Me.tabledefectCatQC = CType(MyBase.Tables("defectCatQC"),defectCatQCDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefectCatQC) Is Nothing) Then
                Me.tabledefectCatQC.InitVars
            End If
        End If
        Me.tabledefectCatQCHist = CType(MyBase.Tables("defectCatQCHist"),defectCatQCHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefectCatQCHist) Is Nothing) Then
                Me.tabledefectCatQCHist.InitVars
            End If
        End If
        Me.tabledefectProd = CType(MyBase.Tables("defectProd"),defectProdDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefectProd) Is Nothing) Then
                Me.tabledefectProd.InitVars
            End If
        End If
        Me.tabledefectProdHist = CType(MyBase.Tables("defectProdHist"),defectProdHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefectProdHist) Is Nothing) Then
                Me.tabledefectProdHist.InitVars
            End If
        End If
        Me.tabledefectQC = CType(MyBase.Tables("defectQC"),defectQCDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefectQC) Is Nothing) Then
                Me.tabledefectQC.InitVars
            End If
        End If
        Me.tabledefectQCHist = CType(MyBase.Tables("defectQCHist"),defectQCHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefectQCHist) Is Nothing) Then
                Me.tabledefectQCHist.InitVars
            End If
        End If
        Me.tableFA_NewPT = CType(MyBase.Tables("FA_NewPT"),FA_NewPTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFA_NewPT) Is Nothing) Then
                Me.tableFA_NewPT.InitVars
            End If
        End If
        Me.tablefaNo = CType(MyBase.Tables("faNo"),faNoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefaNo) Is Nothing) Then
                Me.tablefaNo.InitVars
            End If
        End If
        Me.tableKITTING = CType(MyBase.Tables("KITTING"),KITTINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKITTING) Is Nothing) Then
                Me.tableKITTING.InitVars
            End If
        End If
        Me.tableKMOUNTING = CType(MyBase.Tables("KMOUNTING"),KMOUNTINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKMOUNTING) Is Nothing) Then
                Me.tableKMOUNTING.InitVars
            End If
        End If
        Me.tableKSEQUENCE_DETAIL = CType(MyBase.Tables("KSEQUENCE_DETAIL"),KSEQUENCE_DETAILDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKSEQUENCE_DETAIL) Is Nothing) Then
                Me.tableKSEQUENCE_DETAIL.InitVars
            End If
        End If
        Me.tableKSEQUENCE_HEADER = CType(MyBase.Tables("KSEQUENCE_HEADER"),KSEQUENCE_HEADERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKSEQUENCE_HEADER) Is Nothing) Then
                Me.tableKSEQUENCE_HEADER.InitVars
            End If
        End If
        Me.tableKSETTINGS = CType(MyBase.Tables("KSETTINGS"),KSETTINGSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKSETTINGS) Is Nothing) Then
                Me.tableKSETTINGS.InitVars
            End If
        End If
        Me.tableLabelDef = CType(MyBase.Tables("LabelDef"),LabelDefDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLabelDef) Is Nothing) Then
                Me.tableLabelDef.InitVars
            End If
        End If
        Me.tableLabelDefHist = CType(MyBase.Tables("LabelDefHist"),LabelDefHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLabelDefHist) Is Nothing) Then
                Me.tableLabelDefHist.InitVars
            End If
        End If
        Me.tablelog_action = CType(MyBase.Tables("log_action"),log_actionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_action) Is Nothing) Then
                Me.tablelog_action.InitVars
            End If
        End If
        Me.tablelog_welrevel_serial = CType(MyBase.Tables("log_welrevel_serial"),log_welrevel_serialDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_welrevel_serial) Is Nothing) Then
                Me.tablelog_welrevel_serial.InitVars
            End If
        End If
        Me.tablelog_ATE_error = CType(MyBase.Tables("log_ATE_error"),log_ATE_errorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_ATE_error) Is Nothing) Then
                Me.tablelog_ATE_error.InitVars
            End If
        End If
        Me.tablelog_BL_Detail = CType(MyBase.Tables("log_BL_Detail"),log_BL_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_BL_Detail) Is Nothing) Then
                Me.tablelog_BL_Detail.InitVars
            End If
        End If
        Me.tablelog_BL_Detail_Hist = CType(MyBase.Tables("log_BL_Detail_Hist"),log_BL_Detail_HistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_BL_Detail_Hist) Is Nothing) Then
                Me.tablelog_BL_Detail_Hist.InitVars
            End If
        End If
        Me.tablelog_BL_Header = CType(MyBase.Tables("log_BL_Header"),log_BL_HeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_BL_Header) Is Nothing) Then
                Me.tablelog_BL_Header.InitVars
            End If
        End If
        Me.tablelog_BL_Header_Hist = CType(MyBase.Tables("log_BL_Header_Hist"),log_BL_Header_HistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_BL_Header_Hist) Is Nothing) Then
                Me.tablelog_BL_Header_Hist.InitVars
            End If
        End If
        Me.tablelog_CAPA = CType(MyBase.Tables("log_CAPA"),log_CAPADataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_CAPA) Is Nothing) Then
                Me.tablelog_CAPA.InitVars
            End If
        End If
        Me.tablelog_card = CType(MyBase.Tables("log_card"),log_cardDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_card) Is Nothing) Then
                Me.tablelog_card.InitVars
            End If
        End If
        Me.tablelog_CT_Detail = CType(MyBase.Tables("log_CT_Detail"),log_CT_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_CT_Detail) Is Nothing) Then
                Me.tablelog_CT_Detail.InitVars
            End If
        End If
        Me.tablelog_CT_Detail_Hist = CType(MyBase.Tables("log_CT_Detail_Hist"),log_CT_Detail_HistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_CT_Detail_Hist) Is Nothing) Then
                Me.tablelog_CT_Detail_Hist.InitVars
            End If
        End If
        Me.tablelog_CT_Header = CType(MyBase.Tables("log_CT_Header"),log_CT_HeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_CT_Header) Is Nothing) Then
                Me.tablelog_CT_Header.InitVars
            End If
        End If
        Me.tablelog_CT_Header_Hist = CType(MyBase.Tables("log_CT_Header_Hist"),log_CT_Header_HistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_CT_Header_Hist) Is Nothing) Then
                Me.tablelog_CT_Header_Hist.InitVars
            End If
        End If
        Me.tablelog_ct_header_temp = CType(MyBase.Tables("log_ct_header_temp"),log_ct_header_tempDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_ct_header_temp) Is Nothing) Then
                Me.tablelog_ct_header_temp.InitVars
            End If
        End If
        Me.tablelog_DA = CType(MyBase.Tables("log_DA"),log_DADataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_DA) Is Nothing) Then
                Me.tablelog_DA.InitVars
            End If
        End If
        Me.tablelog_label = CType(MyBase.Tables("log_label"),log_labelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_label) Is Nothing) Then
                Me.tablelog_label.InitVars
            End If
        End If
        Me.tablelog_labelHist = CType(MyBase.Tables("log_labelHist"),log_labelHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_labelHist) Is Nothing) Then
                Me.tablelog_labelHist.InitVars
            End If
        End If
        Me.tablelog_link = CType(MyBase.Tables("log_link"),log_linkDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_link) Is Nothing) Then
                Me.tablelog_link.InitVars
            End If
        End If
        Me.tablelog_linkHist = CType(MyBase.Tables("log_linkHist"),log_linkHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_linkHist) Is Nothing) Then
                Me.tablelog_linkHist.InitVars
            End If
        End If
        Me.tablelog_lot = CType(MyBase.Tables("log_lot"),log_lotDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_lot) Is Nothing) Then
                Me.tablelog_lot.InitVars
            End If
        End If
        Me.tablelog_pass = CType(MyBase.Tables("log_pass"),log_passDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_pass) Is Nothing) Then
                Me.tablelog_pass.InitVars
            End If
        End If
        Me.tablelog_pass_serial = CType(MyBase.Tables("log_pass_serial"),log_pass_serialDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_pass_serial) Is Nothing) Then
                Me.tablelog_pass_serial.InitVars
            End If
        End If
        Me.tablelog_PreTest_Detail = CType(MyBase.Tables("log_PreTest_Detail"),log_PreTest_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_PreTest_Detail) Is Nothing) Then
                Me.tablelog_PreTest_Detail.InitVars
            End If
        End If
        Me.tablelog_repair = CType(MyBase.Tables("log_repair"),log_repairDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_repair) Is Nothing) Then
                Me.tablelog_repair.InitVars
            End If
        End If
        Me.tablelog_repair_fa = CType(MyBase.Tables("log_repair_fa"),log_repair_faDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_repair_fa) Is Nothing) Then
                Me.tablelog_repair_fa.InitVars
            End If
        End If
        Me.tablelog_repair_serial = CType(MyBase.Tables("log_repair_serial"),log_repair_serialDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_repair_serial) Is Nothing) Then
                Me.tablelog_repair_serial.InitVars
            End If
        End If
        Me.tablelog_serial = CType(MyBase.Tables("log_serial"),log_serialDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_serial) Is Nothing) Then
                Me.tablelog_serial.InitVars
            End If
        End If
        Me.tablelog_SH_Detail = CType(MyBase.Tables("log_SH_Detail"),log_SH_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_SH_Detail) Is Nothing) Then
                Me.tablelog_SH_Detail.InitVars
            End If
        End If
        Me.tablelog_SH_Detail_Hist = CType(MyBase.Tables("log_SH_Detail_Hist"),log_SH_Detail_HistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_SH_Detail_Hist) Is Nothing) Then
                Me.tablelog_SH_Detail_Hist.InitVars
            End If
        End If
        Me.tablelog_SH_Header = CType(MyBase.Tables("log_SH_Header"),log_SH_HeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_SH_Header) Is Nothing) Then
                Me.tablelog_SH_Header.InitVars
            End If
        End If
        Me.tablelog_SH_Header_Hist = CType(MyBase.Tables("log_SH_Header_Hist"),log_SH_Header_HistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelog_SH_Header_Hist) Is Nothing) Then
                Me.tablelog_SH_Header_Hist.InitVars
            End If
        End If
        Me.tablelotNo = CType(MyBase.Tables("lotNo"),lotNoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelotNo) Is Nothing) Then
                Me.tablelotNo.InitVars
            End If
        End If
        Me.tableLotNumber = CType(MyBase.Tables("LotNumber"),LotNumberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLotNumber) Is Nothing) Then
                Me.tableLotNumber.InitVars
            End If
        End If
        Me.tablemachine = CType(MyBase.Tables("machine"),machineDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemachine) Is Nothing) Then
                Me.tablemachine.InitVars
            End If
        End If
        Me.tablemachineHist = CType(MyBase.Tables("machineHist"),machineHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemachineHist) Is Nothing) Then
                Me.tablemachineHist.InitVars
            End If
        End If
        Me.tablemodel = CType(MyBase.Tables("model"),modelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel) Is Nothing) Then
                Me.tablemodel.InitVars
            End If
        End If
        Me.tablemodelBackup = CType(MyBase.Tables("modelBackup"),modelBackupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelBackup) Is Nothing) Then
                Me.tablemodelBackup.InitVars
            End If
        End If
        Me.tablemodelDim = CType(MyBase.Tables("modelDim"),modelDimDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelDim) Is Nothing) Then
                Me.tablemodelDim.InitVars
            End If
        End If
        Me.tablemodelDimHist = CType(MyBase.Tables("modelDimHist"),modelDimHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelDimHist) Is Nothing) Then
                Me.tablemodelDimHist.InitVars
            End If
        End If
        Me.tablemodelFamily = CType(MyBase.Tables("modelFamily"),modelFamilyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelFamily) Is Nothing) Then
                Me.tablemodelFamily.InitVars
            End If
        End If
        Me.tablemodelFamilyHist = CType(MyBase.Tables("modelFamilyHist"),modelFamilyHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelFamilyHist) Is Nothing) Then
                Me.tablemodelFamilyHist.InitVars
            End If
        End If
        Me.tablemodelHierarchy = CType(MyBase.Tables("modelHierarchy"),modelHierarchyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelHierarchy) Is Nothing) Then
                Me.tablemodelHierarchy.InitVars
            End If
        End If
        Me.tablemodelHierarchyHist = CType(MyBase.Tables("modelHierarchyHist"),modelHierarchyHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelHierarchyHist) Is Nothing) Then
                Me.tablemodelHierarchyHist.InitVars
            End If
        End If
        Me.tablemodelHist = CType(MyBase.Tables("modelHist"),modelHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelHist) Is Nothing) Then
                Me.tablemodelHist.InitVars
            End If
        End If
        Me.tablemodelRoute = CType(MyBase.Tables("modelRoute"),modelRouteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelRoute) Is Nothing) Then
                Me.tablemodelRoute.InitVars
            End If
        End If
        Me.tablemodelRoute_backup_1 = CType(MyBase.Tables("modelRoute_backup_1"),modelRoute_backup_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelRoute_backup_1) Is Nothing) Then
                Me.tablemodelRoute_backup_1.InitVars
            End If
        End If
        Me.tablemodelRouteHist = CType(MyBase.Tables("modelRouteHist"),modelRouteHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelRouteHist) Is Nothing) Then
                Me.tablemodelRouteHist.InitVars
            End If
        End If
        Me.tablemodelTemp = CType(MyBase.Tables("modelTemp"),modelTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelTemp) Is Nothing) Then
                Me.tablemodelTemp.InitVars
            End If
        End If
        Me.tablemodelType = CType(MyBase.Tables("modelType"),modelTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelType) Is Nothing) Then
                Me.tablemodelType.InitVars
            End If
        End If
        Me.tablemodelTypeHist = CType(MyBase.Tables("modelTypeHist"),modelTypeHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelTypeHist) Is Nothing) Then
                Me.tablemodelTypeHist.InitVars
            End If
        End If
        Me.tableParts_List = CType(MyBase.Tables("Parts_List"),Parts_ListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParts_List) Is Nothing) Then
                Me.tableParts_List.InitVars
            End If
        End If
        Me.tablepartsCode = CType(MyBase.Tables("partsCode"),partsCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepartsCode) Is Nothing) Then
                Me.tablepartsCode.InitVars
            End If
        End If
        Me.tablePartsModel = CType(MyBase.Tables("PartsModel"),PartsModelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartsModel) Is Nothing) Then
                Me.tablePartsModel.InitVars
            End If
        End If
        Me.tablePartsPrep = CType(MyBase.Tables("PartsPrep"),PartsPrepDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartsPrep) Is Nothing) Then
                Me.tablePartsPrep.InitVars
            End If
        End If
        Me.tablePartsRecords = CType(MyBase.Tables("PartsRecords"),PartsRecordsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartsRecords) Is Nothing) Then
                Me.tablePartsRecords.InitVars
            End If
        End If
        Me.tablepartsStation = CType(MyBase.Tables("partsStation"),partsStationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepartsStation) Is Nothing) Then
                Me.tablepartsStation.InitVars
            End If
        End If
        Me.tablepartsSupplier = CType(MyBase.Tables("partsSupplier"),partsSupplierDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepartsSupplier) Is Nothing) Then
                Me.tablepartsSupplier.InitVars
            End If
        End If
        Me.tablepo_detail = CType(MyBase.Tables("po_detail"),po_detailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepo_detail) Is Nothing) Then
                Me.tablepo_detail.InitVars
            End If
        End If
        Me.tablepo_detail_backup = CType(MyBase.Tables("po_detail_backup"),po_detail_backupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepo_detail_backup) Is Nothing) Then
                Me.tablepo_detail_backup.InitVars
            End If
        End If
        Me.tablepo_detail_temp = CType(MyBase.Tables("po_detail_temp"),po_detail_tempDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepo_detail_temp) Is Nothing) Then
                Me.tablepo_detail_temp.InitVars
            End If
        End If
        Me.tablepo_header = CType(MyBase.Tables("po_header"),po_headerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepo_header) Is Nothing) Then
                Me.tablepo_header.InitVars
            End If
        End If
        Me.tablepo_header_backup = CType(MyBase.Tables("po_header_backup"),po_header_backupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepo_header_backup) Is Nothing) Then
                Me.tablepo_header_backup.InitVars
            End If
        End If
        Me.tablepo_history_detail = CType(MyBase.Tables("po_history_detail"),po_history_detailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepo_history_detail) Is Nothing) Then
                Me.tablepo_history_detail.InitVars
            End If
        End If
        Me.tablepo_orig_detail = CType(MyBase.Tables("po_orig_detail"),po_orig_detailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepo_orig_detail) Is Nothing) Then
                Me.tablepo_orig_detail.InitVars
            End If
        End If
        Me.tablepo_orig_header = CType(MyBase.Tables("po_orig_header"),po_orig_headerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepo_orig_header) Is Nothing) Then
                Me.tablepo_orig_header.InitVars
            End If
        End If
        Me.tableprinter = CType(MyBase.Tables("printer"),printerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprinter) Is Nothing) Then
                Me.tableprinter.InitVars
            End If
        End If
        Me.tablept = CType(MyBase.Tables("pt"),ptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablept) Is Nothing) Then
                Me.tablept.InitVars
            End If
        End If
        Me.tablept_Hist = CType(MyBase.Tables("pt_Hist"),pt_HistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablept_Hist) Is Nothing) Then
                Me.tablept_Hist.InitVars
            End If
        End If
        Me.tableserialValbevex = CType(MyBase.Tables("serialValbevex"),serialValbevexDataTable)
        If (initTable = true) Then
            If (Not (Me.tableserialValbevex) Is Nothing) Then
                Me.tableserialValbevex.InitVars
            End If
        End If
        Me.tableserialMac = CType(MyBase.Tables("serialMac"),serialMacDataTable)
        If (initTable = true) Then
            If (Not (Me.tableserialMac) Is Nothing) Then
                Me.tableserialMac.InitVars
            End If
        End If
        Me.tableSHIPPER_REPORT_TABLE = CType(MyBase.Tables("SHIPPER_REPORT_TABLE"),SHIPPER_REPORT_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSHIPPER_REPORT_TABLE) Is Nothing) Then
                Me.tableSHIPPER_REPORT_TABLE.InitVars
            End If
        End If
        Me.tableSHIPPER_STATUS = CType(MyBase.Tables("SHIPPER_STATUS"),SHIPPER_STATUSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSHIPPER_STATUS) Is Nothing) Then
                Me.tableSHIPPER_STATUS.InitVars
            End If
        End If
        Me.tableSHIPPER_SUMMARY_TABLE = CType(MyBase.Tables("SHIPPER_SUMMARY_TABLE"),SHIPPER_SUMMARY_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSHIPPER_SUMMARY_TABLE) Is Nothing) Then
                Me.tableSHIPPER_SUMMARY_TABLE.InitVars
            End If
        End If
        Me.tablestation = CType(MyBase.Tables("station"),stationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestation) Is Nothing) Then
                Me.tablestation.InitVars
            End If
        End If
        Me.tablestation_convert = CType(MyBase.Tables("station_convert"),station_convertDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestation_convert) Is Nothing) Then
                Me.tablestation_convert.InitVars
            End If
        End If
        Me.tablestationHist = CType(MyBase.Tables("stationHist"),stationHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestationHist) Is Nothing) Then
                Me.tablestationHist.InitVars
            End If
        End If
        Me.tableusers = CType(MyBase.Tables("users"),usersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusers) Is Nothing) Then
                Me.tableusers.InitVars
            End If
        End If
        Me.tableusersHist = CType(MyBase.Tables("usersHist"),usersHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusersHist) Is Nothing) Then
                Me.tableusersHist.InitVars
            End If
        End If
        Me.tableWIP_TEMP = CType(MyBase.Tables("WIP_TEMP"),WIP_TEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWIP_TEMP) Is Nothing) Then
                Me.tableWIP_TEMP.InitVars
            End If
        End If
        Me._tableCTSB9_00001 = CType(MyBase.Tables("CTSB9-00001"),_CTSB9_00001DataTable)
        If (initTable = true) Then
            If (Not (Me._tableCTSB9_00001) Is Nothing) Then
                Me._tableCTSB9_00001.InitVars
            End If
        End If
        Me._tableCTSB9_00002 = CType(MyBase.Tables("CTSB9-00002"),_CTSB9_00002DataTable)
        If (initTable = true) Then
            If (Not (Me._tableCTSB9_00002) Is Nothing) Then
                Me._tableCTSB9_00002.InitVars
            End If
        End If
        Me.tablegetMaxDate = CType(MyBase.Tables("getMaxDate"),getMaxDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegetMaxDate) Is Nothing) Then
                Me.tablegetMaxDate.InitVars
            End If
        End If
        Me.tablegetMinDate = CType(MyBase.Tables("getMinDate"),getMinDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegetMinDate) Is Nothing) Then
                Me.tablegetMinDate.InitVars
            End If
        End If
        Me.tableShipper_File = CType(MyBase.Tables("Shipper_File"),Shipper_FileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShipper_File) Is Nothing) Then
                Me.tableShipper_File.InitVars
            End If
        End If
        Me.tableShipper_File_Body = CType(MyBase.Tables("Shipper_File_Body"),Shipper_File_BodyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShipper_File_Body) Is Nothing) Then
                Me.tableShipper_File_Body.InitVars
            End If
        End If
        Me.tableShipper_File_Header = CType(MyBase.Tables("Shipper_File_Header"),Shipper_File_HeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShipper_File_Header) Is Nothing) Then
                Me.tableShipper_File_Header.InitVars
            End If
        End If
        Me.tablecontainer = CType(MyBase.Tables("container"),containerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontainer) Is Nothing) Then
                Me.tablecontainer.InitVars
            End If
        End If
        Me.tablecreateView = CType(MyBase.Tables("createView"),createViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecreateView) Is Nothing) Then
                Me.tablecreateView.InitVars
            End If
        End If
        Me.tableitem = CType(MyBase.Tables("item"),itemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitem) Is Nothing) Then
                Me.tableitem.InitVars
            End If
        End If
        Me.tablePO = CType(MyBase.Tables("PO"),PODataTable)
        If (initTable = true) Then
            If (Not (Me.tablePO) Is Nothing) Then
                Me.tablePO.InitVars
            End If
        End If
        Me.tablePOLINE = CType(MyBase.Tables("POLINE"),POLINEDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOLINE) Is Nothing) Then
                Me.tablePOLINE.InitVars
            End If
        End If
        Me.tableshipAdd1 = CType(MyBase.Tables("shipAdd1"),shipAdd1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableshipAdd1) Is Nothing) Then
                Me.tableshipAdd1.InitVars
            End If
        End If
        Me.tableshipAdd2 = CType(MyBase.Tables("shipAdd2"),shipAdd2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableshipAdd2) Is Nothing) Then
                Me.tableshipAdd2.InitVars
            End If
        End If
        Me.tableshipAdd3 = CType(MyBase.Tables("shipAdd3"),shipAdd3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableshipAdd3) Is Nothing) Then
                Me.tableshipAdd3.InitVars
            End If
        End If
        Me.tablevalidatePOTransfer = CType(MyBase.Tables("validatePOTransfer"),validatePOTransferDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevalidatePOTransfer) Is Nothing) Then
                Me.tablevalidatePOTransfer.InitVars
            End If
        End If
    End Sub
    
End Class
