Partial Public Class SYTEVODataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDannye = CType(MyBase.Tables("Dannye"),DannyeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDannye) Is Nothing) Then
                Me.tableDannye.InitVars
            End If
        End If
        Me.tableObjavy = CType(MyBase.Tables("Objavy"),ObjavyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableObjavy) Is Nothing) Then
                Me.tableObjavy.InitVars
            End If
        End If
        Me.tableTPeriod = CType(MyBase.Tables("TPeriod"),TPeriodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPeriod) Is Nothing) Then
                Me.tableTPeriod.InitVars
            End If
        End If
        Me.tableTypSm = CType(MyBase.Tables("TypSm"),TypSmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypSm) Is Nothing) Then
                Me.tableTypSm.InitVars
            End If
        End If
        Me.tableBudP = CType(MyBase.Tables("BudP"),BudPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBudP) Is Nothing) Then
                Me.tableBudP.InitVars
            End If
        End If
        Me.tableBudR = CType(MyBase.Tables("BudR"),BudRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBudR) Is Nothing) Then
                Me.tableBudR.InitVars
            End If
        End If
        Me.tableInOutH = CType(MyBase.Tables("InOutH"),InOutHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInOutH) Is Nothing) Then
                Me.tableInOutH.InitVars
            End If
        End If
        Me.tableKvitEEDataFu = CType(MyBase.Tables("KvitEEDataFu"),KvitEEDataFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKvitEEDataFu) Is Nothing) Then
                Me.tableKvitEEDataFu.InitVars
            End If
        End If
        Me.tableMonitorBudUcFu = CType(MyBase.Tables("MonitorBudUcFu"),MonitorBudUcFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonitorBudUcFu) Is Nothing) Then
                Me.tableMonitorBudUcFu.InitVars
            End If
        End If
        Me.tableMonitorBudUcNFu = CType(MyBase.Tables("MonitorBudUcNFu"),MonitorBudUcNFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonitorBudUcNFu) Is Nothing) Then
                Me.tableMonitorBudUcNFu.InitVars
            End If
        End If
        Me.tableMonitorPrihUcFu = CType(MyBase.Tables("MonitorPrihUcFu"),MonitorPrihUcFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonitorPrihUcFu) Is Nothing) Then
                Me.tableMonitorPrihUcFu.InitVars
            End If
        End If
        Me.tableMonitorPrihUcNFu = CType(MyBase.Tables("MonitorPrihUcNFu"),MonitorPrihUcNFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonitorPrihUcNFu) Is Nothing) Then
                Me.tableMonitorPrihUcNFu.InitVars
            End If
        End If
        Me.tableStatRashFFu = CType(MyBase.Tables("StatRashFFu"),StatRashFFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatRashFFu) Is Nothing) Then
                Me.tableStatRashFFu.InitVars
            End If
        End If
        Me.tableSumBudRashFu = CType(MyBase.Tables("SumBudRashFu"),SumBudRashFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSumBudRashFu) Is Nothing) Then
                Me.tableSumBudRashFu.InitVars
            End If
        End If
        Me.tableSumStatRashFu = CType(MyBase.Tables("SumStatRashFu"),SumStatRashFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSumStatRashFu) Is Nothing) Then
                Me.tableSumStatRashFu.InitVars
            End If
        End If
        Me.tableTariffEEFu = CType(MyBase.Tables("TariffEEFu"),TariffEEFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTariffEEFu) Is Nothing) Then
                Me.tableTariffEEFu.InitVars
            End If
        End If
        Me.tableTRashScFu = CType(MyBase.Tables("TRashScFu"),TRashScFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRashScFu) Is Nothing) Then
                Me.tableTRashScFu.InitVars
            End If
        End If
        Me.tableUcastkiHozEEFu = CType(MyBase.Tables("UcastkiHozEEFu"),UcastkiHozEEFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcastkiHozEEFu) Is Nothing) Then
                Me.tableUcastkiHozEEFu.InitVars
            End If
        End If
        Me.tableUcetEEFu = CType(MyBase.Tables("UcetEEFu"),UcetEEFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcetEEFu) Is Nothing) Then
                Me.tableUcetEEFu.InitVars
            End If
        End If
        Me.tableUcPoHoz = CType(MyBase.Tables("UcPoHoz"),UcPoHozDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcPoHoz) Is Nothing) Then
                Me.tableUcPoHoz.InitVars
            End If
        End If
        Me.tableKvitEEFu = CType(MyBase.Tables("KvitEEFu"),KvitEEFuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKvitEEFu) Is Nothing) Then
                Me.tableKvitEEFu.InitVars
            End If
        End If
        Me.tableKvitEEFu1 = CType(MyBase.Tables("KvitEEFu1"),KvitEEFu1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableKvitEEFu1) Is Nothing) Then
                Me.tableKvitEEFu1.InitVars
            End If
        End If
        Me.tableKvitEEFu2 = CType(MyBase.Tables("KvitEEFu2"),KvitEEFu2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableKvitEEFu2) Is Nothing) Then
                Me.tableKvitEEFu2.InitVars
            End If
        End If
        Me.tableUcetEE = CType(MyBase.Tables("UcetEE"),UcetEEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcetEE) Is Nothing) Then
                Me.tableUcetEE.InitVars
            End If
        End If
        Me.tableOrg = CType(MyBase.Tables("Org"),OrgDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrg) Is Nothing) Then
                Me.tableOrg.InitVars
            End If
        End If
        Me.tablePokNeVneseny = CType(MyBase.Tables("PokNeVneseny"),PokNeVnesenyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePokNeVneseny) Is Nothing) Then
                Me.tablePokNeVneseny.InitVars
            End If
        End If
        Me.tablePokNeVnesenyW = CType(MyBase.Tables("PokNeVnesenyW"),PokNeVnesenyWDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePokNeVnesenyW) Is Nothing) Then
                Me.tablePokNeVnesenyW.InitVars
            End If
        End If
        Me.tableTypTarW = CType(MyBase.Tables("TypTarW"),TypTarWDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypTarW) Is Nothing) Then
                Me.tableTypTarW.InitVars
            End If
        End If
        Me.tableTariffW = CType(MyBase.Tables("TariffW"),TariffWDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTariffW) Is Nothing) Then
                Me.tableTariffW.InitVars
            End If
        End If
        Me.tableUcetWHoz = CType(MyBase.Tables("UcetWHoz"),UcetWHozDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcetWHoz) Is Nothing) Then
                Me.tableUcetWHoz.InitVars
            End If
        End If
        Me.tableUcetW = CType(MyBase.Tables("UcetW"),UcetWDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcetW) Is Nothing) Then
                Me.tableUcetW.InitVars
            End If
        End If
        Me.tableTPrihEE = CType(MyBase.Tables("TPrihEE"),TPrihEEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPrihEE) Is Nothing) Then
                Me.tableTPrihEE.InitVars
            End If
        End If
        Me.tableTPrihW = CType(MyBase.Tables("TPrihW"),TPrihWDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPrihW) Is Nothing) Then
                Me.tableTPrihW.InitVars
            End If
        End If
        Me.tableUcetEEHoz = CType(MyBase.Tables("UcetEEHoz"),UcetEEHozDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcetEEHoz) Is Nothing) Then
                Me.tableUcetEEHoz.InitVars
            End If
        End If
        Me.tableDolgUcEE = CType(MyBase.Tables("DolgUcEE"),DolgUcEEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDolgUcEE) Is Nothing) Then
                Me.tableDolgUcEE.InitVars
            End If
        End If
        Me.tableDolgiUcW = CType(MyBase.Tables("DolgiUcW"),DolgiUcWDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDolgiUcW) Is Nothing) Then
                Me.tableDolgiUcW.InitVars
            End If
        End If
        Me.tableUcastkiHozW = CType(MyBase.Tables("UcastkiHozW"),UcastkiHozWDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcastkiHozW) Is Nothing) Then
                Me.tableUcastkiHozW.InitVars
            End If
        End If
        Me.tableTypSm1 = CType(MyBase.Tables("TypSm1"),TypSm1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypSm1) Is Nothing) Then
                Me.tableTypSm1.InitVars
            End If
        End If
        Me.tableUcastkiHoz = CType(MyBase.Tables("UcastkiHoz"),UcastkiHozDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcastkiHoz) Is Nothing) Then
                Me.tableUcastkiHoz.InitVars
            End If
        End If
        Me.tableDolgUcStat = CType(MyBase.Tables("DolgUcStat"),DolgUcStatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDolgUcStat) Is Nothing) Then
                Me.tableDolgUcStat.InitVars
            End If
        End If
        Me.tableDolgUcEE1 = CType(MyBase.Tables("DolgUcEE1"),DolgUcEE1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDolgUcEE1) Is Nothing) Then
                Me.tableDolgUcEE1.InitVars
            End If
        End If
        Me.tableDolgiUcW1 = CType(MyBase.Tables("DolgiUcW1"),DolgiUcW1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDolgiUcW1) Is Nothing) Then
                Me.tableDolgiUcW1.InitVars
            End If
        End If
        Me.tableUcastki = CType(MyBase.Tables("Ucastki"),UcastkiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcastki) Is Nothing) Then
                Me.tableUcastki.InitVars
            End If
        End If
        Me.tableMonitorBudUc = CType(MyBase.Tables("MonitorBudUc"),MonitorBudUcDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonitorBudUc) Is Nothing) Then
                Me.tableMonitorBudUc.InitVars
            End If
        End If
        Me.tableMonitorPrihUc = CType(MyBase.Tables("MonitorPrihUc"),MonitorPrihUcDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonitorPrihUc) Is Nothing) Then
                Me.tableMonitorPrihUc.InitVars
            End If
        End If
        Me.tableDolgHozPrPer = CType(MyBase.Tables("DolgHozPrPer"),DolgHozPrPerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDolgHozPrPer) Is Nothing) Then
                Me.tableDolgHozPrPer.InitVars
            End If
        End If
        Me.tableStatRash = CType(MyBase.Tables("StatRash"),StatRashDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatRash) Is Nothing) Then
                Me.tableStatRash.InitVars
            End If
        End If
        Me.tableDolgiUcEEPot = CType(MyBase.Tables("DolgiUcEEPot"),DolgiUcEEPotDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDolgiUcEEPot) Is Nothing) Then
                Me.tableDolgiUcEEPot.InitVars
            End If
        End If
        Me.tableDolgUcDrPer = CType(MyBase.Tables("DolgUcDrPer"),DolgUcDrPerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDolgUcDrPer) Is Nothing) Then
                Me.tableDolgUcDrPer.InitVars
            End If
        End If
        Me.tableHozjain = CType(MyBase.Tables("Hozjain"),HozjainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHozjain) Is Nothing) Then
                Me.tableHozjain.InitVars
            End If
        End If
        Me.tableSumTarif = CType(MyBase.Tables("SumTarif"),SumTarifDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSumTarif) Is Nothing) Then
                Me.tableSumTarif.InitVars
            End If
        End If
        Me.tableHozjain1 = CType(MyBase.Tables("Hozjain1"),Hozjain1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableHozjain1) Is Nothing) Then
                Me.tableHozjain1.InitVars
            End If
        End If
        Me.tableRSc = CType(MyBase.Tables("RSc"),RScDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRSc) Is Nothing) Then
                Me.tableRSc.InitVars
            End If
        End If
        Me.tableDannye1 = CType(MyBase.Tables("Dannye1"),Dannye1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDannye1) Is Nothing) Then
                Me.tableDannye1.InitVars
            End If
        End If
        Me.tableOperEEUcNI = CType(MyBase.Tables("OperEEUcNI"),OperEEUcNIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperEEUcNI) Is Nothing) Then
                Me.tableOperEEUcNI.InitVars
            End If
        End If
        Me.tableOperPotNI = CType(MyBase.Tables("OperPotNI"),OperPotNIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperPotNI) Is Nothing) Then
                Me.tableOperPotNI.InitVars
            End If
        End If
        Me.tableGolos = CType(MyBase.Tables("Golos"),GolosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGolos) Is Nothing) Then
                Me.tableGolos.InitVars
            End If
        End If
        Me.tableOtvetGolos = CType(MyBase.Tables("OtvetGolos"),OtvetGolosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOtvetGolos) Is Nothing) Then
                Me.tableOtvetGolos.InitVars
            End If
        End If
        Me.tableOtvetFIO = CType(MyBase.Tables("OtvetFIO"),OtvetFIODataTable)
        If (initTable = true) Then
            If (Not (Me.tableOtvetFIO) Is Nothing) Then
                Me.tableOtvetFIO.InitVars
            End If
        End If
        Me.tableVoprosGolos = CType(MyBase.Tables("VoprosGolos"),VoprosGolosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVoprosGolos) Is Nothing) Then
                Me.tableVoprosGolos.InitVars
            End If
        End If
        Me.tableOtvetGolosCName = CType(MyBase.Tables("OtvetGolosCName"),OtvetGolosCNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOtvetGolosCName) Is Nothing) Then
                Me.tableOtvetGolosCName.InitVars
            End If
        End If
        Me.tableOperGUcNI = CType(MyBase.Tables("OperGUcNI"),OperGUcNIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperGUcNI) Is Nothing) Then
                Me.tableOperGUcNI.InitVars
            End If
        End If
        Me.tableUcastkiGaz = CType(MyBase.Tables("UcastkiGaz"),UcastkiGazDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcastkiGaz) Is Nothing) Then
                Me.tableUcastkiGaz.InitVars
            End If
        End If
        Me.tableUcetG = CType(MyBase.Tables("UcetG"),UcetGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcetG) Is Nothing) Then
                Me.tableUcetG.InitVars
            End If
        End If
        Me.tableOperEEUcAllNI = CType(MyBase.Tables("OperEEUcAllNI"),OperEEUcAllNIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperEEUcAllNI) Is Nothing) Then
                Me.tableOperEEUcAllNI.InitVars
            End If
        End If
        Me.tableDolgUcEEp = CType(MyBase.Tables("DolgUcEEp"),DolgUcEEpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDolgUcEEp) Is Nothing) Then
                Me.tableDolgUcEEp.InitVars
            End If
        End If
        Me.tableUcetEEKvit = CType(MyBase.Tables("UcetEEKvit"),UcetEEKvitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcetEEKvit) Is Nothing) Then
                Me.tableUcetEEKvit.InitVars
            End If
        End If
        Me.tableIdGolNo = CType(MyBase.Tables("IdGolNo"),IdGolNoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIdGolNo) Is Nothing) Then
                Me.tableIdGolNo.InitVars
            End If
        End If
        Me.tableOtvetVoprosRep = CType(MyBase.Tables("OtvetVoprosRep"),OtvetVoprosRepDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOtvetVoprosRep) Is Nothing) Then
                Me.tableOtvetVoprosRep.InitVars
            End If
        End If
        Me.tableVoprosGolosRep0 = CType(MyBase.Tables("VoprosGolosRep0"),VoprosGolosRep0DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVoprosGolosRep0) Is Nothing) Then
                Me.tableVoprosGolosRep0.InitVars
            End If
        End If
        Me.tableHozjain2 = CType(MyBase.Tables("Hozjain2"),Hozjain2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableHozjain2) Is Nothing) Then
                Me.tableHozjain2.InitVars
            End If
        End If
        Me.tableNeGolos = CType(MyBase.Tables("NeGolos"),NeGolosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNeGolos) Is Nothing) Then
                Me.tableNeGolos.InitVars
            End If
        End If
        Me.tableLink = CType(MyBase.Tables("Link"),LinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLink) Is Nothing) Then
                Me.tableLink.InitVars
            End If
        End If
        Me.tableQRTable = CType(MyBase.Tables("QRTable"),QRTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQRTable) Is Nothing) Then
                Me.tableQRTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SYTEVODataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SYTEVODataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDannye = New DannyeDataTable()
        MyBase.Tables.Add(Me.tableDannye)
        Me.tableObjavy = New ObjavyDataTable()
        MyBase.Tables.Add(Me.tableObjavy)
        Me.tableTPeriod = New TPeriodDataTable()
        MyBase.Tables.Add(Me.tableTPeriod)
        Me.tableTypSm = New TypSmDataTable()
        MyBase.Tables.Add(Me.tableTypSm)
        Me.tableBudP = New BudPDataTable()
        MyBase.Tables.Add(Me.tableBudP)
        Me.tableBudR = New BudRDataTable()
        MyBase.Tables.Add(Me.tableBudR)
        Me.tableInOutH = New InOutHDataTable()
        MyBase.Tables.Add(Me.tableInOutH)
        Me.tableKvitEEDataFu = New KvitEEDataFuDataTable()
        MyBase.Tables.Add(Me.tableKvitEEDataFu)
        Me.tableMonitorBudUcFu = New MonitorBudUcFuDataTable()
        MyBase.Tables.Add(Me.tableMonitorBudUcFu)
        Me.tableMonitorBudUcNFu = New MonitorBudUcNFuDataTable()
        MyBase.Tables.Add(Me.tableMonitorBudUcNFu)
        Me.tableMonitorPrihUcFu = New MonitorPrihUcFuDataTable()
        MyBase.Tables.Add(Me.tableMonitorPrihUcFu)
        Me.tableMonitorPrihUcNFu = New MonitorPrihUcNFuDataTable()
        MyBase.Tables.Add(Me.tableMonitorPrihUcNFu)
        Me.tableStatRashFFu = New StatRashFFuDataTable()
        MyBase.Tables.Add(Me.tableStatRashFFu)
        Me.tableSumBudRashFu = New SumBudRashFuDataTable()
        MyBase.Tables.Add(Me.tableSumBudRashFu)
        Me.tableSumStatRashFu = New SumStatRashFuDataTable()
        MyBase.Tables.Add(Me.tableSumStatRashFu)
        Me.tableTariffEEFu = New TariffEEFuDataTable()
        MyBase.Tables.Add(Me.tableTariffEEFu)
        Me.tableTRashScFu = New TRashScFuDataTable()
        MyBase.Tables.Add(Me.tableTRashScFu)
        Me.tableUcastkiHozEEFu = New UcastkiHozEEFuDataTable()
        MyBase.Tables.Add(Me.tableUcastkiHozEEFu)
        Me.tableUcetEEFu = New UcetEEFuDataTable()
        MyBase.Tables.Add(Me.tableUcetEEFu)
        Me.tableUcPoHoz = New UcPoHozDataTable()
        MyBase.Tables.Add(Me.tableUcPoHoz)
        Me.tableKvitEEFu = New KvitEEFuDataTable()
        MyBase.Tables.Add(Me.tableKvitEEFu)
        Me.tableKvitEEFu1 = New KvitEEFu1DataTable()
        MyBase.Tables.Add(Me.tableKvitEEFu1)
        Me.tableKvitEEFu2 = New KvitEEFu2DataTable()
        MyBase.Tables.Add(Me.tableKvitEEFu2)
        Me.tableUcetEE = New UcetEEDataTable()
        MyBase.Tables.Add(Me.tableUcetEE)
        Me.tableOrg = New OrgDataTable()
        MyBase.Tables.Add(Me.tableOrg)
        Me.tablePokNeVneseny = New PokNeVnesenyDataTable()
        MyBase.Tables.Add(Me.tablePokNeVneseny)
        Me.tablePokNeVnesenyW = New PokNeVnesenyWDataTable()
        MyBase.Tables.Add(Me.tablePokNeVnesenyW)
        Me.tableTypTarW = New TypTarWDataTable()
        MyBase.Tables.Add(Me.tableTypTarW)
        Me.tableTariffW = New TariffWDataTable()
        MyBase.Tables.Add(Me.tableTariffW)
        Me.tableUcetWHoz = New UcetWHozDataTable()
        MyBase.Tables.Add(Me.tableUcetWHoz)
        Me.tableUcetW = New UcetWDataTable()
        MyBase.Tables.Add(Me.tableUcetW)
        Me.tableTPrihEE = New TPrihEEDataTable()
        MyBase.Tables.Add(Me.tableTPrihEE)
        Me.tableTPrihW = New TPrihWDataTable()
        MyBase.Tables.Add(Me.tableTPrihW)
        Me.tableUcetEEHoz = New UcetEEHozDataTable()
        MyBase.Tables.Add(Me.tableUcetEEHoz)
        Me.tableDolgUcEE = New DolgUcEEDataTable()
        MyBase.Tables.Add(Me.tableDolgUcEE)
        Me.tableDolgiUcW = New DolgiUcWDataTable()
        MyBase.Tables.Add(Me.tableDolgiUcW)
        Me.tableUcastkiHozW = New UcastkiHozWDataTable()
        MyBase.Tables.Add(Me.tableUcastkiHozW)
        Me.tableTypSm1 = New TypSm1DataTable()
        MyBase.Tables.Add(Me.tableTypSm1)
        Me.tableUcastkiHoz = New UcastkiHozDataTable()
        MyBase.Tables.Add(Me.tableUcastkiHoz)
        Me.tableDolgUcStat = New DolgUcStatDataTable()
        MyBase.Tables.Add(Me.tableDolgUcStat)
        Me.tableDolgUcEE1 = New DolgUcEE1DataTable()
        MyBase.Tables.Add(Me.tableDolgUcEE1)
        Me.tableDolgiUcW1 = New DolgiUcW1DataTable()
        MyBase.Tables.Add(Me.tableDolgiUcW1)
        Me.tableUcastki = New UcastkiDataTable()
        MyBase.Tables.Add(Me.tableUcastki)
        Me.tableMonitorBudUc = New MonitorBudUcDataTable()
        MyBase.Tables.Add(Me.tableMonitorBudUc)
        Me.tableMonitorPrihUc = New MonitorPrihUcDataTable()
        MyBase.Tables.Add(Me.tableMonitorPrihUc)
        Me.tableDolgHozPrPer = New DolgHozPrPerDataTable()
        MyBase.Tables.Add(Me.tableDolgHozPrPer)
        Me.tableStatRash = New StatRashDataTable()
        MyBase.Tables.Add(Me.tableStatRash)
        Me.tableDolgiUcEEPot = New DolgiUcEEPotDataTable()
        MyBase.Tables.Add(Me.tableDolgiUcEEPot)
        Me.tableDolgUcDrPer = New DolgUcDrPerDataTable()
        MyBase.Tables.Add(Me.tableDolgUcDrPer)
        Me.tableHozjain = New HozjainDataTable()
        MyBase.Tables.Add(Me.tableHozjain)
        Me.tableSumTarif = New SumTarifDataTable()
        MyBase.Tables.Add(Me.tableSumTarif)
        Me.tableHozjain1 = New Hozjain1DataTable()
        MyBase.Tables.Add(Me.tableHozjain1)
        Me.tableRSc = New RScDataTable()
        MyBase.Tables.Add(Me.tableRSc)
        Me.tableDannye1 = New Dannye1DataTable()
        MyBase.Tables.Add(Me.tableDannye1)
        Me.tableOperEEUcNI = New OperEEUcNIDataTable()
        MyBase.Tables.Add(Me.tableOperEEUcNI)
        Me.tableOperPotNI = New OperPotNIDataTable()
        MyBase.Tables.Add(Me.tableOperPotNI)
        Me.tableGolos = New GolosDataTable()
        MyBase.Tables.Add(Me.tableGolos)
        Me.tableOtvetGolos = New OtvetGolosDataTable()
        MyBase.Tables.Add(Me.tableOtvetGolos)
        Me.tableOtvetFIO = New OtvetFIODataTable()
        MyBase.Tables.Add(Me.tableOtvetFIO)
        Me.tableVoprosGolos = New VoprosGolosDataTable()
        MyBase.Tables.Add(Me.tableVoprosGolos)
        Me.tableOtvetGolosCName = New OtvetGolosCNameDataTable()
        MyBase.Tables.Add(Me.tableOtvetGolosCName)
        Me.tableOperGUcNI = New OperGUcNIDataTable()
        MyBase.Tables.Add(Me.tableOperGUcNI)
        Me.tableUcastkiGaz = New UcastkiGazDataTable()
        MyBase.Tables.Add(Me.tableUcastkiGaz)
        Me.tableUcetG = New UcetGDataTable()
        MyBase.Tables.Add(Me.tableUcetG)
        Me.tableOperEEUcAllNI = New OperEEUcAllNIDataTable()
        MyBase.Tables.Add(Me.tableOperEEUcAllNI)
        Me.tableDolgUcEEp = New DolgUcEEpDataTable()
        MyBase.Tables.Add(Me.tableDolgUcEEp)
        Me.tableUcetEEKvit = New UcetEEKvitDataTable()
        MyBase.Tables.Add(Me.tableUcetEEKvit)
        Me.tableIdGolNo = New IdGolNoDataTable()
        MyBase.Tables.Add(Me.tableIdGolNo)
        Me.tableOtvetVoprosRep = New OtvetVoprosRepDataTable()
        MyBase.Tables.Add(Me.tableOtvetVoprosRep)
        Me.tableVoprosGolosRep0 = New VoprosGolosRep0DataTable()
        MyBase.Tables.Add(Me.tableVoprosGolosRep0)
        Me.tableHozjain2 = New Hozjain2DataTable()
        MyBase.Tables.Add(Me.tableHozjain2)
        Me.tableNeGolos = New NeGolosDataTable()
        MyBase.Tables.Add(Me.tableNeGolos)
        Me.tableLink = New LinkDataTable()
        MyBase.Tables.Add(Me.tableLink)
        Me.tableQRTable = New QRTableDataTable()
        MyBase.Tables.Add(Me.tableQRTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDannye() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeObjavy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTPeriod() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTypSm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBudP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBudR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInOutH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKvitEEDataFu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMonitorBudUcFu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMonitorBudUcNFu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMonitorPrihUcFu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMonitorPrihUcNFu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeStatRashFFu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSumBudRashFu() As Boolean
        Return false
    End Function
    
End Class
