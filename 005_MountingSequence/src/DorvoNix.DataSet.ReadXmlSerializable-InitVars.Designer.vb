Partial Public Class DorvoNix
	Inherits Global.System.Data.DataSet
	
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AOIQ_Temp")) Is Nothing) Then
                Me.Tables.Add(New AOIQ_TempDataTable(ds.Tables("AOIQ_Temp")))
            End If
            If (Not (ds.Tables("batch")) Is Nothing) Then
                Me.Tables.Add(New batchDataTable(ds.Tables("batch")))
            End If
            If (Not (ds.Tables("card")) Is Nothing) Then
                Me.Tables.Add(New cardDataTable(ds.Tables("card")))
            End If
            If (Not (ds.Tables("card_backup")) Is Nothing) Then
                Me.Tables.Add(New card_backupDataTable(ds.Tables("card_backup")))
            End If
            If (Not (ds.Tables("card_Hist")) Is Nothing) Then
                Me.Tables.Add(New card_HistDataTable(ds.Tables("card_Hist")))
            End If
            If (Not (ds.Tables("cardHist")) Is Nothing) Then
                Me.Tables.Add(New cardHistDataTable(ds.Tables("cardHist")))
            End If
            If (Not (ds.Tables("component_parts")) Is Nothing) Then
                Me.Tables.Add(New component_partsDataTable(ds.Tables("component_parts")))
            End If
            If (Not (ds.Tables("CTS")) Is Nothing) Then
                Me.Tables.Add(New CTSDataTable(ds.Tables("CTS")))
            End If
            If (Not (ds.Tables("defectCatProd")) Is Nothing) Then
                Me.Tables.Add(New defectCatProdDataTable(ds.Tables("defectCatProd")))
            End If
            If (Not (ds.Tables("defectCatProdHist")) Is Nothing) Then
                Me.Tables.Add(New defectCatProdHistDataTable(ds.Tables("defectCatProdHist")))
            End If
            If (Not (ds.Tables("defectCatQC")) Is Nothing) Then
                Me.Tables.Add(New defectCatQCDataTable(ds.Tables("defectCatQC")))
            End If
            If (Not (ds.Tables("defectCatQCHist")) Is Nothing) Then
                Me.Tables.Add(New defectCatQCHistDataTable(ds.Tables("defectCatQCHist")))
            End If
            If (Not (ds.Tables("defectProd")) Is Nothing) Then
                Me.Tables.Add(New defectProdDataTable(ds.Tables("defectProd")))
            End If
            If (Not (ds.Tables("defectProdHist")) Is Nothing) Then
                Me.Tables.Add(New defectProdHistDataTable(ds.Tables("defectProdHist")))
            End If
            If (Not (ds.Tables("defectQC")) Is Nothing) Then
                Me.Tables.Add(New defectQCDataTable(ds.Tables("defectQC")))
            End If
            If (Not (ds.Tables("defectQCHist")) Is Nothing) Then
                Me.Tables.Add(New defectQCHistDataTable(ds.Tables("defectQCHist")))
            End If
            If (Not (ds.Tables("FA_NewPT")) Is Nothing) Then
                Me.Tables.Add(New FA_NewPTDataTable(ds.Tables("FA_NewPT")))
            End If
            If (Not (ds.Tables("faNo")) Is Nothing) Then
                Me.Tables.Add(New faNoDataTable(ds.Tables("faNo")))
            End If
            If (Not (ds.Tables("KITTING")) Is Nothing) Then
                Me.Tables.Add(New KITTINGDataTable(ds.Tables("KITTING")))
            End If
            If (Not (ds.Tables("KMOUNTING")) Is Nothing) Then
                Me.Tables.Add(New KMOUNTINGDataTable(ds.Tables("KMOUNTING")))
            End If
            If (Not (ds.Tables("KSEQUENCE_DETAIL")) Is Nothing) Then
                Me.Tables.Add(New KSEQUENCE_DETAILDataTable(ds.Tables("KSEQUENCE_DETAIL")))
            End If
            If (Not (ds.Tables("KSEQUENCE_HEADER")) Is Nothing) Then
                Me.Tables.Add(New KSEQUENCE_HEADERDataTable(ds.Tables("KSEQUENCE_HEADER")))
            End If
            If (Not (ds.Tables("KSETTINGS")) Is Nothing) Then
                Me.Tables.Add(New KSETTINGSDataTable(ds.Tables("KSETTINGS")))
            End If
            If (Not (ds.Tables("LabelDef")) Is Nothing) Then
                Me.Tables.Add(New LabelDefDataTable(ds.Tables("LabelDef")))
            End If
            If (Not (ds.Tables("LabelDefHist")) Is Nothing) Then
                Me.Tables.Add(New LabelDefHistDataTable(ds.Tables("LabelDefHist")))
            End If
            If (Not (ds.Tables("log_action")) Is Nothing) Then
                Me.Tables.Add(New log_actionDataTable(ds.Tables("log_action")))
            End If
            If (Not (ds.Tables("log_welrevel_serial")) Is Nothing) Then
                Me.Tables.Add(New log_welrevel_serialDataTable(ds.Tables("log_welrevel_serial")))
            End If
            If (Not (ds.Tables("log_ATE_error")) Is Nothing) Then
                Me.Tables.Add(New log_ATE_errorDataTable(ds.Tables("log_ATE_error")))
            End If
            If (Not (ds.Tables("log_BL_Detail")) Is Nothing) Then
                Me.Tables.Add(New log_BL_DetailDataTable(ds.Tables("log_BL_Detail")))
            End If
            If (Not (ds.Tables("log_BL_Detail_Hist")) Is Nothing) Then
                Me.Tables.Add(New log_BL_Detail_HistDataTable(ds.Tables("log_BL_Detail_Hist")))
            End If
            If (Not (ds.Tables("log_BL_Header")) Is Nothing) Then
                Me.Tables.Add(New log_BL_HeaderDataTable(ds.Tables("log_BL_Header")))
            End If
            If (Not (ds.Tables("log_BL_Header_Hist")) Is Nothing) Then
                Me.Tables.Add(New log_BL_Header_HistDataTable(ds.Tables("log_BL_Header_Hist")))
            End If
            If (Not (ds.Tables("log_CAPA")) Is Nothing) Then
                Me.Tables.Add(New log_CAPADataTable(ds.Tables("log_CAPA")))
            End If
            If (Not (ds.Tables("log_card")) Is Nothing) Then
                Me.Tables.Add(New log_cardDataTable(ds.Tables("log_card")))
            End If
            If (Not (ds.Tables("log_CT_Detail")) Is Nothing) Then
                Me.Tables.Add(New log_CT_DetailDataTable(ds.Tables("log_CT_Detail")))
            End If
            If (Not (ds.Tables("log_CT_Detail_Hist")) Is Nothing) Then
                Me.Tables.Add(New log_CT_Detail_HistDataTable(ds.Tables("log_CT_Detail_Hist")))
            End If
            If (Not (ds.Tables("log_CT_Header")) Is Nothing) Then
                Me.Tables.Add(New log_CT_HeaderDataTable(ds.Tables("log_CT_Header")))
            End If
            If (Not (ds.Tables("log_CT_Header_Hist")) Is Nothing) Then
                Me.Tables.Add(New log_CT_Header_HistDataTable(ds.Tables("log_CT_Header_Hist")))
            End If
            If (Not (ds.Tables("log_ct_header_temp")) Is Nothing) Then
                Me.Tables.Add(New log_ct_header_tempDataTable(ds.Tables("log_ct_header_temp")))
            End If
            If (Not (ds.Tables("log_DA")) Is Nothing) Then
                Me.Tables.Add(New log_DADataTable(ds.Tables("log_DA")))
            End If
            If (Not (ds.Tables("log_label")) Is Nothing) Then
                Me.Tables.Add(New log_labelDataTable(ds.Tables("log_label")))
            End If
            If (Not (ds.Tables("log_labelHist")) Is Nothing) Then
                Me.Tables.Add(New log_labelHistDataTable(ds.Tables("log_labelHist")))
            End If
            If (Not (ds.Tables("log_link")) Is Nothing) Then
                Me.Tables.Add(New log_linkDataTable(ds.Tables("log_link")))
            End If
            If (Not (ds.Tables("log_linkHist")) Is Nothing) Then
                Me.Tables.Add(New log_linkHistDataTable(ds.Tables("log_linkHist")))
            End If
            If (Not (ds.Tables("log_lot")) Is Nothing) Then
                Me.Tables.Add(New log_lotDataTable(ds.Tables("log_lot")))
            End If
            If (Not (ds.Tables("log_pass")) Is Nothing) Then
                Me.Tables.Add(New log_passDataTable(ds.Tables("log_pass")))
            End If
            If (Not (ds.Tables("log_pass_serial")) Is Nothing) Then
                Me.Tables.Add(New log_pass_serialDataTable(ds.Tables("log_pass_serial")))
            End If
            If (Not (ds.Tables("log_PreTest_Detail")) Is Nothing) Then
                Me.Tables.Add(New log_PreTest_DetailDataTable(ds.Tables("log_PreTest_Detail")))
            End If
            If (Not (ds.Tables("log_repair")) Is Nothing) Then
                Me.Tables.Add(New log_repairDataTable(ds.Tables("log_repair")))
            End If
            If (Not (ds.Tables("log_repair_fa")) Is Nothing) Then
                Me.Tables.Add(New log_repair_faDataTable(ds.Tables("log_repair_fa")))
            End If
            If (Not (ds.Tables("log_repair_serial")) Is Nothing) Then
                Me.Tables.Add(New log_repair_serialDataTable(ds.Tables("log_repair_serial")))
            End If
            If (Not (ds.Tables("log_serial")) Is Nothing) Then
                Me.Tables.Add(New log_serialDataTable(ds.Tables("log_serial")))
            End If
            If (Not (ds.Tables("log_SH_Detail")) Is Nothing) Then
                Me.Tables.Add(New log_SH_DetailDataTable(ds.Tables("log_SH_Detail")))
            End If
            If (Not (ds.Tables("log_SH_Detail_Hist")) Is Nothing) Then
                Me.Tables.Add(New log_SH_Detail_HistDataTable(ds.Tables("log_SH_Detail_Hist")))
            End If
            If (Not (ds.Tables("log_SH_Header")) Is Nothing) Then
                Me.Tables.Add(New log_SH_HeaderDataTable(ds.Tables("log_SH_Header")))
            End If
            If (Not (ds.Tables("log_SH_Header_Hist")) Is Nothing) Then
                Me.Tables.Add(New log_SH_Header_HistDataTable(ds.Tables("log_SH_Header_Hist")))
            End If
            If (Not (ds.Tables("lotNo")) Is Nothing) Then
                Me.Tables.Add(New lotNoDataTable(ds.Tables("lotNo")))
            End If
            If (Not (ds.Tables("LotNumber")) Is Nothing) Then
                Me.Tables.Add(New LotNumberDataTable(ds.Tables("LotNumber")))
            End If
            If (Not (ds.Tables("machine")) Is Nothing) Then
                Me.Tables.Add(New machineDataTable(ds.Tables("machine")))
            End If
            If (Not (ds.Tables("machineHist")) Is Nothing) Then
                Me.Tables.Add(New machineHistDataTable(ds.Tables("machineHist")))
            End If
            If (Not (ds.Tables("model")) Is Nothing) Then
                Me.Tables.Add(New modelDataTable(ds.Tables("model")))
            End If
            If (Not (ds.Tables("modelBackup")) Is Nothing) Then
                Me.Tables.Add(New modelBackupDataTable(ds.Tables("modelBackup")))
            End If
            If (Not (ds.Tables("modelDim")) Is Nothing) Then
                Me.Tables.Add(New modelDimDataTable(ds.Tables("modelDim")))
            End If
            If (Not (ds.Tables("modelDimHist")) Is Nothing) Then
                Me.Tables.Add(New modelDimHistDataTable(ds.Tables("modelDimHist")))
            End If
            If (Not (ds.Tables("modelFamily")) Is Nothing) Then
                Me.Tables.Add(New modelFamilyDataTable(ds.Tables("modelFamily")))
            End If
            If (Not (ds.Tables("modelFamilyHist")) Is Nothing) Then
                Me.Tables.Add(New modelFamilyHistDataTable(ds.Tables("modelFamilyHist")))
            End If
            If (Not (ds.Tables("modelHierarchy")) Is Nothing) Then
                Me.Tables.Add(New modelHierarchyDataTable(ds.Tables("modelHierarchy")))
            End If
            If (Not (ds.Tables("modelHierarchyHist")) Is Nothing) Then
                Me.Tables.Add(New modelHierarchyHistDataTable(ds.Tables("modelHierarchyHist")))
            End If
            If (Not (ds.Tables("modelHist")) Is Nothing) Then
                Me.Tables.Add(New modelHistDataTable(ds.Tables("modelHist")))
            End If
            If (Not (ds.Tables("modelRoute")) Is Nothing) Then
                Me.Tables.Add(New modelRouteDataTable(ds.Tables("modelRoute")))
            End If
            If (Not (ds.Tables("modelRoute_backup_1")) Is Nothing) Then
                Me.Tables.Add(New modelRoute_backup_1DataTable(ds.Tables("modelRoute_backup_1")))
            End If
            If (Not (ds.Tables("modelRouteHist")) Is Nothing) Then
                Me.Tables.Add(New modelRouteHistDataTable(ds.Tables("modelRouteHist")))
            End If
            If (Not (ds.Tables("modelTemp")) Is Nothing) Then
                Me.Tables.Add(New modelTempDataTable(ds.Tables("modelTemp")))
            End If
            If (Not (ds.Tables("modelType")) Is Nothing) Then
                Me.Tables.Add(New modelTypeDataTable(ds.Tables("modelType")))
            End If
            If (Not (ds.Tables("modelTypeHist")) Is Nothing) Then
                Me.Tables.Add(New modelTypeHistDataTable(ds.Tables("modelTypeHist")))
            End If
            If (Not (ds.Tables("Parts_List")) Is Nothing) Then
                Me.Tables.Add(New Parts_ListDataTable(ds.Tables("Parts_List")))
            End If
            If (Not (ds.Tables("partsCode")) Is Nothing) Then
                Me.Tables.Add(New partsCodeDataTable(ds.Tables("partsCode")))
            End If
            If (Not (ds.Tables("PartsModel")) Is Nothing) Then
                Me.Tables.Add(New PartsModelDataTable(ds.Tables("PartsModel")))
            End If
            If (Not (ds.Tables("PartsPrep")) Is Nothing) Then
                Me.Tables.Add(New PartsPrepDataTable(ds.Tables("PartsPrep")))
            End If
            If (Not (ds.Tables("PartsRecords")) Is Nothing) Then
                Me.Tables.Add(New PartsRecordsDataTable(ds.Tables("PartsRecords")))
            End If
            If (Not (ds.Tables("partsStation")) Is Nothing) Then
                Me.Tables.Add(New partsStationDataTable(ds.Tables("partsStation")))
            End If
            If (Not (ds.Tables("partsSupplier")) Is Nothing) Then
                Me.Tables.Add(New partsSupplierDataTable(ds.Tables("partsSupplier")))
            End If
            If (Not (ds.Tables("po_detail")) Is Nothing) Then
                Me.Tables.Add(New po_detailDataTable(ds.Tables("po_detail")))
            End If
            If (Not (ds.Tables("po_detail_backup")) Is Nothing) Then
                Me.Tables.Add(New po_detail_backupDataTable(ds.Tables("po_detail_backup")))
            End If
            If (Not (ds.Tables("po_detail_temp")) Is Nothing) Then
                Me.Tables.Add(New po_detail_tempDataTable(ds.Tables("po_detail_temp")))
            End If
            If (Not (ds.Tables("po_header")) Is Nothing) Then
                Me.Tables.Add(New po_headerDataTable(ds.Tables("po_header")))
            End If
            If (Not (ds.Tables("po_header_backup")) Is Nothing) Then
                Me.Tables.Add(New po_header_backupDataTable(ds.Tables("po_header_backup")))
            End If
            If (Not (ds.Tables("po_history_detail")) Is Nothing) Then
                Me.Tables.Add(New po_history_detailDataTable(ds.Tables("po_history_detail")))
            End If
            If (Not (ds.Tables("po_orig_detail")) Is Nothing) Then
                Me.Tables.Add(New po_orig_detailDataTable(ds.Tables("po_orig_detail")))
            End If
            If (Not (ds.Tables("po_orig_header")) Is Nothing) Then
                Me.Tables.Add(New po_orig_headerDataTable(ds.Tables("po_orig_header")))
            End If
            If (Not (ds.Tables("printer")) Is Nothing) Then
                Me.Tables.Add(New printerDataTable(ds.Tables("printer")))
            End If
            If (Not (ds.Tables("pt")) Is Nothing) Then
                Me.Tables.Add(New ptDataTable(ds.Tables("pt")))
            End If
            If (Not (ds.Tables("pt_Hist")) Is Nothing) Then
                Me.Tables.Add(New pt_HistDataTable(ds.Tables("pt_Hist")))
            End If
            If (Not (ds.Tables("serialValbevex")) Is Nothing) Then
                Me.Tables.Add(New serialValbevexDataTable(ds.Tables("serialValbevex")))
            End If
            If (Not (ds.Tables("serialMac")) Is Nothing) Then
                Me.Tables.Add(New serialMacDataTable(ds.Tables("serialMac")))
            End If
            If (Not (ds.Tables("SHIPPER_REPORT_TABLE")) Is Nothing) Then
                Me.Tables.Add(New SHIPPER_REPORT_TABLEDataTable(ds.Tables("SHIPPER_REPORT_TABLE")))
            End If
            If (Not (ds.Tables("SHIPPER_STATUS")) Is Nothing) Then
                Me.Tables.Add(New SHIPPER_STATUSDataTable(ds.Tables("SHIPPER_STATUS")))
            End If
            If (Not (ds.Tables("SHIPPER_SUMMARY_TABLE")) Is Nothing) Then
                Me.Tables.Add(New SHIPPER_SUMMARY_TABLEDataTable(ds.Tables("SHIPPER_SUMMARY_TABLE")))
            End If
            If (Not (ds.Tables("station")) Is Nothing) Then
                Me.Tables.Add(New stationDataTable(ds.Tables("station")))
            End If
            If (Not (ds.Tables("station_convert")) Is Nothing) Then
                Me.Tables.Add(New station_convertDataTable(ds.Tables("station_convert")))
            End If
            If (Not (ds.Tables("stationHist")) Is Nothing) Then
                Me.Tables.Add(New stationHistDataTable(ds.Tables("stationHist")))
            End If
            If (Not (ds.Tables("users")) Is Nothing) Then
                Me.Tables.Add(New usersDataTable(ds.Tables("users")))
            End If
            If (Not (ds.Tables("usersHist")) Is Nothing) Then
                Me.Tables.Add(New usersHistDataTable(ds.Tables("usersHist")))
            End If
            If (Not (ds.Tables("WIP_TEMP")) Is Nothing) Then
                Me.Tables.Add(New WIP_TEMPDataTable(ds.Tables("WIP_TEMP")))
            End If
            If (Not (ds.Tables("CTSB9-00001")) Is Nothing) Then
                Me.Tables.Add(New _CTSB9_00001DataTable(ds.Tables("CTSB9-00001")))
            End If
            If (Not (ds.Tables("CTSB9-00002")) Is Nothing) Then
                Me.Tables.Add(New _CTSB9_00002DataTable(ds.Tables("CTSB9-00002")))
            End If
            If (Not (ds.Tables("getMaxDate")) Is Nothing) Then
                Me.Tables.Add(New getMaxDateDataTable(ds.Tables("getMaxDate")))
            End If
            If (Not (ds.Tables("getMinDate")) Is Nothing) Then
                Me.Tables.Add(New getMinDateDataTable(ds.Tables("getMinDate")))
            End If
            If (Not (ds.Tables("Shipper_File")) Is Nothing) Then
                Me.Tables.Add(New Shipper_FileDataTable(ds.Tables("Shipper_File")))
            End If
            If (Not (ds.Tables("Shipper_File_Body")) Is Nothing) Then
                Me.Tables.Add(New Shipper_File_BodyDataTable(ds.Tables("Shipper_File_Body")))
            End If
            If (Not (ds.Tables("Shipper_File_Header")) Is Nothing) Then
                Me.Tables.Add(New Shipper_File_HeaderDataTable(ds.Tables("Shipper_File_Header")))
            End If
            If (Not (ds.Tables("container")) Is Nothing) Then
                Me.Tables.Add(New containerDataTable(ds.Tables("container")))
            End If
            If (Not (ds.Tables("createView")) Is Nothing) Then
                Me.Tables.Add(New createViewDataTable(ds.Tables("createView")))
            End If
            If (Not (ds.Tables("item")) Is Nothing) Then
                Me.Tables.Add(New itemDataTable(ds.Tables("item")))
            End If
            If (Not (ds.Tables("PO")) Is Nothing) Then
                Me.Tables.Add(New PODataTable(ds.Tables("PO")))
            End If
            If (Not (ds.Tables("POLINE")) Is Nothing) Then
                Me.Tables.Add(New POLINEDataTable(ds.Tables("POLINE")))
            End If
            If (Not (ds.Tables("shipAdd1")) Is Nothing) Then
                Me.Tables.Add(New shipAdd1DataTable(ds.Tables("shipAdd1")))
            End If
            If (Not (ds.Tables("shipAdd2")) Is Nothing) Then
                Me.Tables.Add(New shipAdd2DataTable(ds.Tables("shipAdd2")))
            End If
            If (Not (ds.Tables("shipAdd3")) Is Nothing) Then
                Me.Tables.Add(New shipAdd3DataTable(ds.Tables("shipAdd3")))
            End If
            If (Not (ds.Tables("validatePOTransfer")) Is Nothing) Then
                Me.Tables.Add(New validatePOTransferDataTable(ds.Tables("validatePOTransfer")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub
	
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
	
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
	
End Class
