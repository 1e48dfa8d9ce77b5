' Turns a fixed table of menu entries into a DevExpress accordion side menu, and opens the chosen
' entry by loading a class from a named DLL only when its item is clicked. Build first adds the
' root groups, then one child item per table row. It stores the row itself in the item's Tag and
' hooks every item to a single click handler. ItemClicked reads that row back, loads the class,
' and either shows it as a form or calls the named method late-bound, then raises MenuClicked. The
' user passed to the constructor is the only per-instance state, and it is consulted only while
' Build runs.
Imports DevExpress.XtraBars.Navigation

''' <summary>
''' Builds the main menu of the side panel for the logged-in user. Every item opens an entry class
''' or form of a part at run time through Functions.LoadMeByName, so DmsObjects needs no reference
''' to the parts above it. An item is enabled only when the user holds the privilege and the
''' licence that the opened code checks. MenuClicked is raised after an item has been opened.
''' </summary>
Public Class MainMenuBuilder

    ''' <summary>
    ''' Root groups in menu order; NavigatorMainMenuControl has an icon for each. "Open Forms" is
    ''' always added because the open windows are listed in it.
    ''' </summary>
    Private Shared ReadOnly RootGroups As String() = {
        "Vehicles", "Workshop", "Marketing", "Parts", "Awnings", "Accounts", "Hire System", "Utilities", "Retail", "Most Visited", "Open Forms"}

    ''' <summary>
    ''' The items of all parts, one line an item: root group, caption, DLL file, class (with its
    ''' namespace), method called on the new object ("" = the class is a form and is shown),
    ''' privilege code and licence code checked by the opened code ("" = none).
    ''' </summary>
    Private Shared ReadOnly Rows As (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String)() = {
        ("Utilities", "MAN Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowManSettings", "", ""),
        ("Utilities", "CAP HPI Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowCapHpiSettings", "", ""),
        ("Utilities", "CAP NVD Costs Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowCapHpiNvdCostsSettings", "", "CAP_HPI_NVD"),
        ("Utilities", "Bumper Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowBumpertSettings", "", ""),
        ("Utilities", "Adyen Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "showAdyenSetup", "", "adyen"),
        ("Utilities", "AutoTrader Leads Management Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowAutoTraderLeedsManagementSettings", "", "AUTOTRADER"),
        ("Utilities", "AutoTrader Stock Management Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowAutoTraderStockManagementSettings", "", "AUTOTRADER"),
        ("Utilities", "MG Leads Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowMgLeadSettings", "", ""),
        ("Utilities", "Force24 Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowForce24", "", "FORCE24"),
        ("Utilities", "Shopify Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowShopify", "", ""),
        ("Utilities", "Carpata Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowCarpata", "", ""),
        ("Utilities", "Sage Manual Resend", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowSageManualResend", "", "Sage"),
        ("Utilities", "JATO Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowJato", "", ""),
        ("Utilities", "SMS Config", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ShowInterfaces", "ShowSMSConfig", "", ""),
        ("Utilities", "AutoTrader Feed Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.autotrader", "ShowAutoTraderSettings", "", "AUTOTRADER"),
        ("Vehicles", "AutoTrader Leads API", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.autotrader", "ShowAutoTraderLeedsAPI", "", "AUTOTRADER"),
        ("Utilities", "Ford Interface Configuration", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Ford", "ShowFordConfig", "", "Ford"),
        ("Vehicles", "Ford Reports", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Ford", "FordInvoiceReport", "", "Ford"),
        ("Workshop", "Ford OWS Warranty Utilities", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Ford", "FordGWEUtilities", "", "Ford"),
        ("Workshop", "Ford FSA Utilities", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Ford", "FordFSAUtilities", "", "Ford"),
        ("Vehicles", "Ford Retail Bonus Utilities", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Ford", "FordRetailUtilities", "", "Ford"),
        ("Vehicles", "Ford LDS Utilities", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Ford", "FordLDSUtilities", "", "Ford"),
        ("Workshop", "Ford FCJ", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Ford", "FordFCJDisplay", "", "Ford"),
        ("Utilities", "Ford VLM Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Ford", "FordVLMDisplay", "", "Ford"),
        ("Utilities", "Volkswagen Comms Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Volkswagen", "SetupParams", "", "Volkswagen"),
        ("Vehicles", "Volkswagen Back End Reports", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Volkswagen", "BackendReports", "", "Volkswagen"),
        ("Vehicles", "Volkswagen Vehicle Price Import", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Volkswagen", "ImportVehiclePrices", "", "Volkswagen"),
        ("Parts", "Volkswagen ITMAS", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Volkswagen", "ExportItmas", "", "Volkswagen"),
        ("Parts", "Volkswagen PackNote Report", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Volkswagen", "PackNoteReport", "", "Volkswagen"),
        ("Vehicles", "Volkswagen NVS Price List Import", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Volkswagen", "ImportNvsVehiclePriceList", "", "Volkswagen"),
        ("Vehicles", "Volkswagen NVS Update", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Volkswagen", "NvsUpdate", "", "Volkswagen"),
        ("Vehicles", "Volkswagen Unposted SLI Documents", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Volkswagen", "ConsignmentNoteReport", "", "Volkswagen"),
        ("Utilities", "Volkswagen Rerun Daily Import", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Volkswagen", "ImportDailyFile", "", "Volkswagen"),
        ("Workshop", "Volkswagen Delete Warranty Claim", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Volkswagen", "VwDeleteWarrantyClaim", "", "Volkswagen"),
        ("Workshop", "Seat CSS Extract", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Volkswagen", "SeatCssExtract", "", "Seat"),
        ("Utilities", "Volkswagen LMS Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.VwLms", "ShowSetupForm", "", "Volkswagen"),
        ("Utilities", "Volkswagen LMS Logs", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.VwLms", "ShowLogsForm", "", "Volkswagen"),
        ("Utilities", "Fiat Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Fiat", "setupFiat", "", "Fiat"),
        ("Parts", "Fiat Parts Export", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Fiat", "exportParts", "", "Fiat"),
        ("Utilities", "Fiat Prim2 Error Log", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Fiat", "viewPrim2Errs", "", "Fiat"),
        ("Workshop", "Fiat CSI Report", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Fiat", "csiReport", "", "Fiat"),
        ("Utilities", "FGAUK Log", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Fiat", "ShowFgaUkLogs", "", "FGAUK"),
        ("Utilities", "Peugeot Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.frmPeugeotSetup", "", "", "PSA"),
        ("Utilities", "Peugeot Showroom Control Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.frmShowroomControlSetup", "", "", "PSA"),
        ("Vehicles", "Peugeot Showroom Extract File", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.frmPeugeotShowroomExtract", "", "", "PSA"),
        ("Parts", "Distrigo Parts Orders", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.frmPeugeotPartsOrders", "", "", "PSA"),
        ("Workshop", "Kia CSI Export", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Kia", "ExportKiaCsi", "", "Kia"),
        ("Utilities", "Kia Bluesky Dealer Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Kia", "BlueskySetup", "", "Kia"),
        ("Workshop", "Nissan CSI Export", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Nissan", "ExportNissanCsi", "", "Nissan"),
        ("Utilities", "Nissan Grassroots Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Nissan", "SetupGrassroots", "", "Nissan"),
        ("Parts", "Hyundai Parts Stock File", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Hyundai", "PartsStockFile", "", ""),
        ("Utilities", "Hyundai Recall Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Hyundai", "RecallSettings", "", "HYUNDAIALERTS"),
        ("Workshop", "Iveco CSI Export", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Iveco", "ExportIvecoCsi", "", ""),
        ("Utilities", "Iveco NEXT Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Iveco", "IvecoNextSettings", "", ""),
        ("Utilities", "Iveco NEXT Logs", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Iveco", "IvecoNextLogs", "", ""),
        ("Utilities", "Polk Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Polk", "setupPolk", "", ""),
        ("Utilities", "Polk Resend", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Polk", "resendPolk", "", ""),
        ("Utilities", "Reef Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.DmsReef", "ShowSetup", "", "Reef"),
        ("Utilities", "Lombard Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.DmsLombard", "ShowSetup", "", ""),
        ("Utilities", "Impel Sales AI Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.Impel", "salesAi", "", "Impel"),
        ("Utilities", "TrustPilot Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.TrustPilot", "TrustPilotSetup", "", ""),
        ("Utilities", "Judge Service Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.JudgeService", "ShowJudgeService", "", ""),
        ("Utilities", "Codeweavers Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.codeweavers", "Setup", "", ""),
        ("Utilities", "Autoexposure Feed Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.autoexposure", "ShowAutoExposureSettings", "", ""),
        ("Utilities", "eDynamix XML File Export", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.eDynamix", "ShowFileExport", "", ""),
        ("Utilities", "GForces Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.gforces", "setup", "", ""),
        ("Utilities", "eGM Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.garsaTro", "Setup", "", ""),
        ("Utilities", "eGM Demo Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.garsaTro", "DemoSetup", "", "garsatroDemo"),
        ("Utilities", "IDS Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.ids", "setup", "", ""),
        ("Utilities", "V12 Finance Setup", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.V12FinanceSetup", "showV12Setup", "", ""),
        ("Utilities", "PaymentSense Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.PaymentSenseSettings", "ShowPaymentSenseSettings", "", "PAYMENTSENSE"),
        ("Accounts", "PaymentSense Report", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.PaymentSenseSettings", "ShowPaymentSenseReport", "", "PAYMENTSENSE"),
        ("Utilities", "PayLink Settings", "DmsManufacturerInterfaces.dll", "DmsManufacturerInterfaces.PaymentSenseSettings", "ShowPayLinkSettings", "", "PAYLINK"),
        ("Utilities", "Messages", "DMSDiary.dll", "DMSDiary.Message", "ViewMessages", "", ""),
        ("Utilities", "Diary", "DMSDiary.dll", "DMSDiary.frmDiary", "", "", ""),
        ("Utilities", "To Do Item", "DMSDiary.dll", "DMSDiary.Message", "CreateTask", "", ""),
        ("Utilities", "Telephone Book", "DMSDiary.dll", "DMSDiary.Message", "ViewTelephoneBook", "", ""),
        ("Marketing", "CRM Statistics", "DMSDiary.dll", "DMSDiary.frmCrmStats", "", "", ""),
        ("Accounts", "Expense Purchase Orders", "DmsPurchaseOrder.dll", "DmsPurchaseOrder.PurchaseOrder", "showPurchaseOrderSystem", "", ""),
        ("Accounts", "Post Sub-Contract Invoice", "DmsPurchaseOrder.dll", "DmsPurchaseOrder.PurchaseOrder", "PostSubContract", "", ""),
        ("Accounts", "Sales Ledger", "GalnoTra.dll", "GalnoTra.SalesLedger", "Display", "", ""),
        ("Accounts", "Purchase Ledger", "GalnoTra.dll", "GalnoTra.PurchaseLedger", "Display", "", ""),
        ("Accounts", "Nominal Ledger", "GalnoTra.dll", "GalnoTra.NominalLedger", "ShowNominalLedger", "", ""),
        ("Accounts", "Cutol Mapping", "GalnoTra.dll", "GalnoTra.NominalLedger", "MapCutol", "", ""),
        ("Accounts", "Cutol Export", "GalnoTra.dll", "GalnoTra.NominalLedger", "ExportCutol", "", ""),
        ("Accounts", "Alison Export", "GalnoTra.dll", "GalnoTra.NominalLedger", "ExportAlison", "", ""),
        ("Accounts", "Cash Book", "GalnoTra.dll", "GalnoTra.CashBook", "Display", "", ""),
        ("Accounts", "Cash Reconciliation", "GalnoTra.dll", "GalnoTra.CashReconciliation", "Display", "", ""),
        ("Accounts", "Sage Setup", "GalnoTra.dll", "GalnoTra.Sage", "DisplaySageParameters", "", "Sage"),
        ("Accounts", "Sage 200 Setup", "GalnoTra.dll", "GalnoTra.Sage", "DisplaySage200Parameters", "", "Sage200"),
        ("Accounts", "VAT Return", "GalnoTra.dll", "GalnoTra.VatReturn", "Display", "", ""),
        ("Accounts", "VAT Status", "GalnoTra.dll", "GalnoTra.frmVatStatus", "", "", ""),
        ("Accounts", "Asset Maintenance", "DmsAssets.dll", "DmsAssets.frmDmsAssetsMaintenance", "", "", ""),
        ("Hire System", "Hire System", "DmsAssets.dll", "DmsAssets.Hire", "DisplayHireMenu", "", ""),
        ("Hire System", "Contracts", "DmsAssets.dll", "DmsAssets.Contracts", "DisplayContractMenu", "", ""),
        ("Hire System", "Maintain Hire Budget", "DmsAssets.dll", "DmsAssets.frmAssetMaintainHireBudget", "", "", ""),
        ("Vehicles", "HPI Interface Test", "MinoZa.dll", "MinoZa.Hpi", "HpiTest", "", ""),
        ("Utilities", "Provenance Setup", "MinoZa.dll", "MinoZa.Hpi", "setupProvenance", "", ""),
        ("Vehicles", "Vehicle Parameters", "QualaVelParameters.dll", "QualaVelParameters.VehicleParameters", "displayVehicleParameters", "", ""),
        ("Utilities", "Vehicle Parameters", "QualaVelParameters.dll", "QualaVelParameters.VehicleParameters", "displayVehicleParameters", "", ""),
        ("Utilities", "Phone Configuration", "Navigator.Plugins.NavigatorPhone.dll", "Navigator.Plugins.NavigatorPhone.NavigatorPhone", "ShowPhoneConfigurationForm", "", ""),
        ("Marketing", "Customers", "JalriTo.dll", "JalriTo.Customer", "ViewCustomer", "", ""),
        ("Marketing", "New Customer List", "JalriTo.dll", "JalriTo.Customer", "ViewNewCustomerList", "", ""),
        ("Marketing", "CRM Setup", "JalriTo.dll", "JalriTo.Customer", "ViewSetup", "", ""),
        ("Workshop", "Receptionist Toolkit", "JalriTo.dll", "JalriTo.Customer", "ViewReceptionistToolkit", "", ""),
        ("Workshop", "Workshop Reception", "PrilaTec.dll", "PrilaTec.Reception", "ShowReception", "", ""),
        ("Workshop", "VHC Reception", "PrilaTec.dll", "PrilaTec.Reception", "ShowReceptionVhc", "", ""),
        ("Workshop", "Digital Reception", "PrilaTec.dll", "PrilaTec.Reception", "ShowDigitalReception", "", ""),
        ("Workshop", "New Appointment", "PrilaTec.dll", "PrilaTec.JobCard", "CreateAppointment", "", ""),
        ("Workshop", "Technicians Clock", "PrilaTec.dll", "PrilaTec.Technician", "ShowClock", "", ""),
        ("Workshop", "Courtesy Cars", "PrilaTec.dll", "PrilaTec.frmCourtesyCars", "", "", ""),
        ("Workshop", "Warranty Claims", "PrilaTec.dll", "PrilaTec.Reception", "ShowWarranty", "", ""),
        ("Workshop", "Managers Toolkit", "PrilaTec.dll", "PrilaTec.Reception", "ShowManagersToolkit", "", ""),
        ("Workshop", "Workshop Setup", "PrilaTec.dll", "PrilaTec.Reception", "ShowParameters", "", ""),
        ("Vehicles", "New Enquiry", "JalriTo.dll", "JalriTo.Enquiry", "CreateEnquiryAsync", "", ""),
        ("Vehicles", "New Enquiry (Manager)", "JalriTo.dll", "JalriTo.Enquiry", "CreateEnquiryAsManagerAsync", "", ""),
        ("Vehicles", "Branch Enquiry Log", "JalriTo.dll", "JalriTo.Enquiry", "ShowBranchEnquiryLog", "", ""),
        ("Vehicles", "New Appraisal", "JalriTo.dll", "JalriTo.frmAppraisalNew", "", "", ""),
        ("Vehicles", "New Sales Order", "DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder", "Create", "", ""),
        ("Vehicles", "Deal Approvals", "DmsSalesOrder.dll", "DmsSalesOrder.Approval", "Display", "", ""),
        ("Vehicles", "Vehicle Stock", "QualaVel.dll", "QualaVel.Vehicle", "VehicleStockView", "", ""),
        ("Vehicles", "Add New Vehicle", "QualaVel.dll", "QualaVel.Vehicle", "AddNewVehicle", "", ""),
        ("Vehicles", "Add Used Vehicle", "QualaVel.dll", "QualaVel.Vehicle", "AddUsedVehicle", "", ""),
        ("Vehicles", "Appraisal Search", "QualaVel.dll", "QualaVel.Vehicle", "ShowAppraisalSearch", "", ""),
        ("Vehicles", "Stock List", "QualaVel.dll", "QualaVel.VehicleReports", "DisplayStockList", "", ""),
        ("Vehicles", "Aged Stock List", "QualaVel.dll", "QualaVel.VehicleReports", "DisplayAgedStockList", "", ""),
        ("Vehicles", "Detailed Stock List", "QualaVel.dll", "QualaVel.VehicleReports", "DisplayDetailedStock", "", ""),
        ("Vehicles", "Stock Analysis", "QualaVel.dll", "QualaVel.VehicleReports", "DisplayStockAnalysis", "", ""),
        ("Vehicles", "Sales Orders Report", "QualaVel.dll", "QualaVel.VehicleReports", "DisplaySalesOrders", "", ""),
        ("Vehicles", "Profit Report", "QualaVel.dll", "QualaVel.VehicleReports", "DisplayProfitReport", "", ""),
        ("Vehicles", "Pipeline Profit Report", "QualaVel.dll", "QualaVel.VehicleReports", "DisplayPipelineProfitReport", "", ""),
        ("Vehicles", "Debtors List", "QualaVel.dll", "QualaVel.VehicleReports", "DisplayDebtorsList", "", ""),
        ("Vehicles", "Vehicle Price List", "QualaVel.dll", "QualaVel.PriceList", "MaintainPriceList", "", ""),
        ("Vehicles", "Stock Dashboard", "QualaVel.dll", "QualaVel.frmVehicleStatusDashboard", "", "", ""),
        ("Vehicles", "AutoTrader Adverts", "QualaVel.dll", "QualaVel.FrmAutoTraderManageAdverts", "", "", ""),
        ("Vehicles", "Auction System", "QualaVel.dll", "QualaVel.frmAuctionSystem", "", "", ""),
        ("Vehicles", "Sales 360", "DmsSales.dll", "DmsSales.DmsSalesToolkit", "DisplayNewSalesToolkit", "", ""),
        ("Vehicles", "Sales Managers Toolkit", "DmsSales.dll", "DmsSales.DmsSalesToolkit", "DisplaySalesmanagersToolkit", "", ""),
        ("Vehicles", "Salesman Calendars", "DmsSales.dll", "DmsSales.frmSalesManagerViewSalesmanCalendar", "", "", ""),
        ("Vehicles", "Test Drive Log", "DmsSales.dll", "DmsSales.frmSalesTestDriveLog", "", "", ""),
        ("Vehicles", "Incoming Leads Mail Setup", "DmsSales.dll", "DmsSales.frmsetupIncomingMail", "", "", ""),
        ("Vehicles", "Sales KPIs", "DmsSales.dll", "DmsSales.frmSalesKpis", "", "", ""),
        ("Vehicles", "Sales E-mail Templates", "DmsSales.dll", "DmsSales.frmSalesEmailTemplateEditor", "", "", ""),
        ("Vehicles", "Sales SMS Templates", "DmsSales.dll", "DmsSales.frmSalesSmsTemplateEditor", "", "", ""),
        ("Vehicles", "Sales Triggers", "DmsSales.dll", "DmsSales.frmSalesTriggerSetup", "", "", ""),
        ("Vehicles", "Appraisal Form Setup", "DmsSales.dll", "DmsSales.frmSalesManagerAppraisalConfigure", "", "", ""),
        ("Vehicles", "FCA Setup", "DmsSales.dll", "DmsSales.DmsSalesToolkit", "DisplayFcaSetup", "", ""),
        ("Vehicles", "Vehicle Admin Toolkit", "DmsSales.dll", "DmsSales.FrmVehicleAdminToolkit", "", "", ""),
        ("Vehicles", "Showroom Log", "DmsSales.dll", "DmsSales.DmsSalesToolkit", "DisplayShowroomLog", "", ""),
        ("Marketing", "Aftersales Contact Management", "JalriTo.dll", "JalriTo.Marketing", "ViewACMS", "", ""),
        ("Marketing", "Aftersales Contact Setup", "JalriTo.dll", "JalriTo.Marketing", "ViewNewACMS", "", ""),
        ("Marketing", "Aftersales Contact Configuration", "JalriTo.dll", "JalriTo.Marketing", "ViewMIMETOCfg", "", ""),
        ("Marketing", "Aftersales Contact Test Layer", "JalriTo.dll", "JalriTo.Marketing", "ViewMIMETOTestLayer", "", ""),
        ("Marketing", "Click To Mail Templates", "JalriTo.dll", "JalriTo.Marketing", "ViewCTMTemplates", "", ""),
        ("Marketing", "Aftersales Contact Reports", "JalriTo.dll", "JalriTo.Marketing", "ViewACMSReports", "", ""),
        ("Marketing", "Service Follow Up", "JalriTo.dll", "JalriTo.Marketing", "ViewServiceFollowUp", "", ""),
        ("Marketing", "Marketing Campaigns", "JalriTo.dll", "JalriTo.Marketing", "ViewNewMarketingCampaigns", "", ""),
        ("Marketing", "JangoMail Reports", "JalriTo.dll", "JalriTo.frmJangoMailReports", "", "", ""),
        ("Parts", "Parts Sales", "DmsParts.dll", "DmsParts.Parts", "ShowPartsSales", "", ""),
        ("Parts", "Parts EPOS", "DmsParts.dll", "DmsParts.Parts", "ShowPartsEpos", "", ""),
        ("Parts", "Parts Goods In", "DmsParts.dll", "DmsParts.Parts", "ShowPartsGoodsIn", "", ""),
        ("Parts", "Stock Orders", "DmsParts.dll", "DmsParts.Parts", "ShowPartsStockOrder", "", ""),
        ("Parts", "Part Records", "DmsParts.dll", "DmsParts.Parts", "ShowPartsRecord", "", ""),
        ("Parts", "Master Records", "DmsParts.dll", "DmsParts.Parts", "ShowMasterRecord", "", ""),
        ("Parts", "Parts Search", "DmsParts.dll", "DmsParts.Parts", "showPartsSearch", "", ""),
        ("Parts", "Kits Maintenance", "DmsParts.dll", "DmsParts.Parts", "ShowPartsKitsMaintenance", "", ""),
        ("Parts", "Stock Check", "DmsParts.dll", "DmsParts.Parts", "ShowPartsStockCheck", "", ""),
        ("Parts", "Return Old Units", "DmsParts.dll", "DmsParts.Parts", "ShowPartsReturnOldUnits", "", ""),
        ("Parts", "Surcharge Parameters", "DmsParts.dll", "DmsParts.Parts", "ShowPartsSurchargeParams", "", ""),
        ("Parts", "Parts Managers Toolkit", "DmsParts.dll", "DmsParts.Parts", "ShowPartsManagersToolkit", "", ""),
        ("Parts", "Parts Price Update", "DmsParts.dll", "DmsParts.Parts", "ShowPartsPriceUpdate", "", ""),
        ("Parts", "eBay Import", "DmsParts.dll", "DmsParts.Parts", "ShoweBayImport", "", ""),
        ("Awnings", "Awnings Stock List", "DmsParts.dll", "DmsParts.Parts", "ShowAwnings", "", ""),
        ("Retail", "Retail Goods In", "DmsParts.dll", "DmsParts.Parts", "ShowRetailGoodsIn", "", ""),
        ("Retail", "Retail Stock Check", "DmsParts.dll", "DmsParts.Parts", "ShowPartsRetailStockCheck", "", ""),
        ("Retail", "Shop Managers Toolkit", "DmsParts.dll", "DmsParts.Retail", "ShowShopManagersToolkit", "", ""),
        ("Retail", "Head Office Toolkit", "DmsParts.dll", "DmsParts.Retail", "ShowHeadOfficeToolkit", "", ""),
        ("Utilities", "Staff Records", "PelvaDex.dll", "PelvaDex.Utilities", "CreateStaffRecord", "", ""),
        ("Utilities", "Change Password", "PelvaDex.dll", "PelvaDex.Utilities", "ChangePassword", "", ""),
        ("Utilities", "Branch Setup", "PelvaDex.dll", "PelvaDex.Utilities", "ShowBranchSetup", "", ""),
        ("Utilities", "General Setup", "PelvaDex.dll", "PelvaDex.Utilities", "ShowGeneralSetup", "", ""),
        ("Utilities", "Attendance", "PelvaDex.dll", "PelvaDex.Utilities", "showAttendance", "", ""),
        ("Utilities", "Attendance Report", "PelvaDex.dll", "PelvaDex.Utilities", "AttendanceReport", "", ""),
        ("Utilities", "Report Generator", "PelvaDex.dll", "PelvaDex.Utilities", "ShowReportGenerator", "", ""),
        ("Utilities", "Customer De-Duplication", "PelvaDex.dll", "PelvaDex.Utilities", "showDeDuplication", "", ""),
        ("Utilities", "Workstation Setup", "PelvaDex.dll", "PelvaDex.Utilities", "setupWorkstation", "", ""),
        ("Utilities", "Label Setup", "PelvaDex.dll", "PelvaDex.Utilities", "ShowLabelSetup", "", ""),
        ("Utilities", "Print Spooler", "PelvaDex.dll", "PelvaDex.Utilities", "ViewSpooler", "", ""),
        ("Utilities", "Remote Assistance", "PelvaDex.dll", "PelvaDex.Utilities", "RemoteAssist", "", ""),
        ("Utilities", "Licence Report", "PelvaDex.dll", "PelvaDex.Utilities", "showLicence", "", ""),
        ("Utilities", "Loyalty", "PelvaDex.dll", "PelvaDex.Utilities", "showLoyalty", "", ""),
        ("Utilities", "Scanning", "PelvaDex.dll", "PelvaDex.Utilities", "RunScanProg", "", ""),
        ("Utilities", "JangoMail Setup", "PelvaDex.dll", "PelvaDex.Utilities", "ShowJangomailSetup", "", ""),
        ("Utilities", "General Managers Toolkit", "PelvaDex.dll", "PelvaDex.Utilities", "showGMToolkit", "", ""),
        ("Utilities", "Web Service API Key Generator", "PelvaDex.dll", "PelvaDex.Utilities", "ShowWebSvcApiGen", "", ""),
        ("Utilities", "Web Service API Keys", "PelvaDex.dll", "PelvaDex.Utilities", "ShowWebSvcApi", "", ""),
        ("Utilities", "Web Service VRM Report", "PelvaDex.dll", "PelvaDex.Utilities", "WebserviceVrmReport", "", ""),
        ("Utilities", "Marketing Branch Switch", "PelvaDex.dll", "PelvaDex.Utilities", "ChangeMarketingBranch", "", ""),
        ("Utilities", "Online Settings", "PelvaDex.dll", "PelvaDex.Utilities", "ShowOnlineSettings", "", ""),
        ("Utilities", "ACM Configuration", "PelvaDex.dll", "PelvaDex.Utilities", "ShowMimetoSetup", "", ""),
        ("Utilities", "Copy Document", "PelvaDex.dll", "PelvaDex.Utilities", "showCopyDocument", "", ""),
        ("Utilities", "Model Clear Down", "PelvaDex.dll", "PelvaDex.Utilities", "showClearDown", "", ""),
        ("Utilities", "DMS Setup", "PelvaDex.dll", "PelvaDex.Utilities", "ShowSolrifenSetup", "", ""),
        ("Utilities", "DMS Commands", "PelvaDex.dll", "PelvaDex.Utilities", "showSolrifenCommands", "", ""),
        ("Utilities", "Check For Upgrade", "PelvaDex.dll", "PelvaDex.Utilities", "CheckForUpgrade", "", ""),
        ("Utilities", "Live Chat", "PelvaDex.dll", "PelvaDex.Utilities", "LiveChat", "", ""),
        ("Utilities", "Help", "PelvaDex.dll", "PelvaDex.Utilities", "ShowHelp", "", ""),
        ("Utilities", "DMS Billing", "PelvaDex.dll", "PelvaDex.DmsInternal", "DmsBilling", "", ""),
        ("Utilities", "DMS Email Test", "PelvaDex.dll", "PelvaDex.DmsInternal", "DmsEmailTest", "", ""),
        ("Utilities", "DMS Test Report", "GalnoTra.dll", "GalnoTra.dmstest", "TestReport", "", ""),
        ("Utilities", "Form Designer", "EvlaTo.dll", "EvlaTo.DmsForm", "Design", "", ""),
        ("Utilities", "New Message", "Navigator.exe", "Navigator.frmNewMessage", "", "", ""),
        ("Utilities", "V2 Test", "Navigator.exe", "Navigator.frmV2Test", "", "", "")
    }

    ''' <summary>
    ''' The user whose privileges and licences decide each item's enabled flag. It is read only
    ''' inside Build, so a menu reflects the user's rights at the moment it was built; if those
    ''' rights change, Build must be called again to get a matching menu. The constructor does not
    ''' check it, so a Nothing user fails only at the first row Build evaluates, with a
    ''' NullReferenceException.
    ''' </summary>
    Private ReadOnly _user As User

    ''' <summary>
    ''' Raised by ItemClicked only after an entry has been opened, meaning the form's Show call or
    ''' the named method's call has returned. It is not raised when loading gives Nothing, or when
    ''' the cast or the late-bound call throws, because each of these ends the handler first. The
    ''' sender is this builder, not the clicked item, and EventArgs.Empty carries nothing, so a
    ''' listener cannot tell from the arguments which entry was chosen.
    ''' </summary>
    Public Event MenuClicked(sender As Object, e As EventArgs)

    ''' <summary>
    ''' Takes the user for every later Build call, so one builder can produce several menus for the
    ''' same user.
    ''' </summary>
    Public Sub New(user As User)
        _user = user
    End Sub

    ''' <summary>
    ''' Every row gets an item, even one the user cannot use. The privilege and licence result only
    ''' becomes the enabled argument, so such an item is still added with enabled False. Each item's
    ''' Click handler refers back to this builder, which keeps the builder alive as long as the
    ''' items of any built menu are.
    ''' </summary>
    Public Function Build() As DorleVo.NavigatorMainMenuControl
        ' A fresh control is created on each call and nothing is cached on the builder, so calling
        ' Build twice gives two independent menus, each with its own handlers.
        Dim menu As New DorleVo.NavigatorMainMenuControl()
        ' All groups are added, in RootGroups order, before any item. Every row's Group is one of
        ' the first nine RootGroups names, so its group already exists when the item is added. The
        ' third argument is True for Open Forms and for any group named by at least one row. Most
        ' Visited has no row, so it gets False; Awnings gets True from its single Awnings Stock
        ' List row.
        For Each group As String In RootGroups
            ' A group without items stays hidden.
            menu.AddRootGroup(group, group, group = "Open Forms" OrElse Rows.Any(Function(r) r.Group = group))
        Next
        ' Items are added in Rows order, so within a group they follow the table order. Rows of
        ' one group need not be next to each other (Utilities rows are spread across the table),
        ' and they still end up under the same group name. A caption may repeat: Vehicle
        ' Parameters has one row under Vehicles and another under Utilities, giving two items that
        ' load the same class and call the same method.
        For Each row In Rows
            ' Both codes are passed exactly as the row holds them, so their meaning is decided by
            ' User.HasPrivilege and User.HasLicence, not here. AndAlso skips the licence check
            ' whenever the privilege check returns False. Example: for the Ford Reports row,
            ' HasLicence receives "Ford", and the item is enabled only if both calls return True.
            Dim enabled As Boolean = _user.HasPrivilege(row.Privilege) AndAlso _user.HasLicence(row.Licence)
            ' The row's Group is the same string that was passed to AddRootGroup above, which is
            ' what places the item under its group. The returned element is kept so the row and
            ' the click handler can be attached to it.
            Dim item As AccordionControlElement = menu.AddChildItem(row.Caption, row.Group, enabled)
            ' The whole row tuple is boxed into Tag, and ItemClicked casts it back to the
            ' identical seven-string tuple type. Adding, removing or retyping a field in Rows
            ' therefore needs the same change in that cast, or every click throws
            ' InvalidCastException. Tuple element names play no part in that runtime cast; only
            ' the element types and their order do.
            item.Tag = row
            ' Every item shares one handler, and which entry was clicked is known only from the
            ' sender's Tag. The handler is attached once per item in each Build, so within one
            ' menu no item is hooked twice.
            AddHandler item.Click, AddressOf ItemClicked
        Next
        ' The menu is returned without being placed anywhere; putting it into a window is left to
        ' the caller.
        Return menu
    End Function

    ''' <summary>
    ''' Neither the enabled flag, the privilege nor the licence is rechecked here. The handler
    ''' relies on the enabled state set in Build and on the checks made by the opened code.
    ''' </summary>
    Private Sub ItemClicked(sender As Object, e As EventArgs)
        ' The sender is expected to be an element hooked in Build, with its row in Tag; the double
        ' CType casts the sender and then unboxes the tuple. A sender of another type, or a Tag
        ' holding anything else, throws at this line. This handler must therefore only be attached
        ' to items built from Rows.
        Dim row = CType(CType(sender, AccordionControlElement).Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
        ' The DLL file name and the namespace-qualified class name come straight from the row, for
        ' example DmsParts.dll and DmsParts.Parts for Parts Search, and the third argument is
        ' Nothing. A Nothing result is the only failure signal checked here; any exception thrown
        ' by the call is not caught in this handler. The load happens again on every click.
        Dim target As Object = Functions.LoadMeByName(row.DllFile, row.ClassName, Nothing)
        ' On this path nothing is shown or called and MenuClicked is not raised, so listeners only
        ' hear about entries that were actually opened.
        If target Is Nothing Then
            ' Functions.LastErrorMessage is read straight after the failed load, so the warning
            ' carries whatever text it holds after that call. The row caption serves as the box
            ' title: for the Diary row, the title is Diary and the text starts "Diary could not be
            ' opened: ".
            DevExpress.XtraEditors.XtraMessageBox.Show($"{row.Caption} could not be opened: {Functions.LastErrorMessage}", row.Caption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The choice rests only on Method, not on the loaded object's type. A row with a method
        ' set gets only that method called, even if its class is a form. A row with an empty
        ' Method must load a Form, or the cast below fails.
        If row.Method = "" Then
            ' Show is modeless and returns at once, so MenuClicked is raised while the form is
            ' still open. A loaded object that is not a Form throws InvalidCastException here,
            ' before the event is raised.
            CType(target, Form).Show()
        Else
            ' CallByName binds at run time, so the method must exist as a public member that can
            ' be called with no arguments. A misspelled or missing name shows up only when the
            ' item is clicked, as an exception leaving this handler. The return value is dropped:
            ' for CreateEnquiryAsync on JalriTo.Enquiry, any returned Task is neither awaited nor
            ' observed, so MenuClicked can be raised before that work finishes.
            CallByName(target, row.Method, CallType.Method)
        End If
        ' Reached only on the two success paths above. Listeners run synchronously inside this
        ' click handler, before it returns.
        RaiseEvent MenuClicked(Me, EventArgs.Empty)
    End Sub

End Class
