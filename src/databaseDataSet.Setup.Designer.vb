Partial Public Class databaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As databaseDataSet = CType(MyBase.Clone,databaseDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ANAGRAFEP")) Is Nothing) Then
                MyBase.Tables.Add(New ANAGRAFEPDataTable(ds.Tables("ANAGRAFEP")))
            End If
            If (Not (ds.Tables("ANAGRAFES")) Is Nothing) Then
                MyBase.Tables.Add(New ANAGRAFESDataTable(ds.Tables("ANAGRAFES")))
            End If
            If (Not (ds.Tables("Anno")) Is Nothing) Then
                MyBase.Tables.Add(New AnnoDataTable(ds.Tables("Anno")))
            End If
            If (Not (ds.Tables("AnnoUB")) Is Nothing) Then
                MyBase.Tables.Add(New AnnoUBDataTable(ds.Tables("AnnoUB")))
            End If
            If (Not (ds.Tables("Ateco")) Is Nothing) Then
                MyBase.Tables.Add(New AtecoDataTable(ds.Tables("Ateco")))
            End If
            If (Not (ds.Tables("Cancella")) Is Nothing) Then
                MyBase.Tables.Add(New CancellaDataTable(ds.Tables("Cancella")))
            End If
            If (Not (ds.Tables("Cariche")) Is Nothing) Then
                MyBase.Tables.Add(New CaricheDataTable(ds.Tables("Cariche")))
            End If
            If (Not (ds.Tables("Carta")) Is Nothing) Then
                MyBase.Tables.Add(New CartaDataTable(ds.Tables("Carta")))
            End If
            If (Not (ds.Tables("CASSETTOFISCALE")) Is Nothing) Then
                MyBase.Tables.Add(New CASSETTOFISCALEDataTable(ds.Tables("CASSETTOFISCALE")))
            End If
            If (Not (ds.Tables("Collega")) Is Nothing) Then
                MyBase.Tables.Add(New CollegaDataTable(ds.Tables("Collega")))
            End If
            If (Not (ds.Tables("Collocazione")) Is Nothing) Then
                MyBase.Tables.Add(New CollocazioneDataTable(ds.Tables("Collocazione")))
            End If
            If (Not (ds.Tables("DEPOSITARIO")) Is Nothing) Then
                MyBase.Tables.Add(New DEPOSITARIODataTable(ds.Tables("DEPOSITARIO")))
            End If
            If (Not (ds.Tables("Documento")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentoDataTable(ds.Tables("Documento")))
            End If
            If (Not (ds.Tables("finanziamento")) Is Nothing) Then
                MyBase.Tables.Add(New finanziamentoDataTable(ds.Tables("finanziamento")))
            End If
            If (Not (ds.Tables("Indirizzo")) Is Nothing) Then
                MyBase.Tables.Add(New IndirizzoDataTable(ds.Tables("Indirizzo")))
            End If
            If (Not (ds.Tables("Interroga")) Is Nothing) Then
                MyBase.Tables.Add(New InterrogaDataTable(ds.Tables("Interroga")))
            End If
            If (Not (ds.Tables("Natura_Giuridica")) Is Nothing) Then
                MyBase.Tables.Add(New Natura_GiuridicaDataTable(ds.Tables("Natura_Giuridica")))
            End If
            If (Not (ds.Tables("Pratiche")) Is Nothing) Then
                MyBase.Tables.Add(New PraticheDataTable(ds.Tables("Pratiche")))
            End If
            If (Not (ds.Tables("ProgrCarta")) Is Nothing) Then
                MyBase.Tables.Add(New ProgrCartaDataTable(ds.Tables("ProgrCarta")))
            End If
            If (Not (ds.Tables("Prot")) Is Nothing) Then
                MyBase.Tables.Add(New ProtDataTable(ds.Tables("Prot")))
            End If
            If (Not (ds.Tables("Prov")) Is Nothing) Then
                MyBase.Tables.Add(New ProvDataTable(ds.Tables("Prov")))
            End If
            If (Not (ds.Tables("Reparto")) Is Nothing) Then
                MyBase.Tables.Add(New RepartoDataTable(ds.Tables("Reparto")))
            End If
            If (Not (ds.Tables("Settore")) Is Nothing) Then
                MyBase.Tables.Add(New SettoreDataTable(ds.Tables("Settore")))
            End If
            If (Not (ds.Tables("Stato")) Is Nothing) Then
                MyBase.Tables.Add(New StatoDataTable(ds.Tables("Stato")))
            End If
            If (Not (ds.Tables("Tipo")) Is Nothing) Then
                MyBase.Tables.Add(New TipoDataTable(ds.Tables("Tipo")))
            End If
            If (Not (ds.Tables("Unico")) Is Nothing) Then
                MyBase.Tables.Add(New UnicoDataTable(ds.Tables("Unico")))
            End If
            If (Not (ds.Tables("Vies")) Is Nothing) Then
                MyBase.Tables.Add(New ViesDataTable(ds.Tables("Vies")))
            End If
            If (Not (ds.Tables("AnagrafeP Query")) Is Nothing) Then
                MyBase.Tables.Add(New AnagrafeP_QueryDataTable(ds.Tables("AnagrafeP Query")))
            End If
            If (Not (ds.Tables("Carta Query")) Is Nothing) Then
                MyBase.Tables.Add(New Carta_QueryDataTable(ds.Tables("Carta Query")))
            End If
            If (Not (ds.Tables("Carta senza corrispondenza con  AnagrafeP")) Is Nothing) Then
                MyBase.Tables.Add(New Carta_senza_corrispondenza_con__AnagrafePDataTable(ds.Tables("Carta senza corrispondenza con  AnagrafeP")))
            End If
            If (Not (ds.Tables("CASSETTOFISCALE Query")) Is Nothing) Then
                MyBase.Tables.Add(New CASSETTOFISCALE_QueryDataTable(ds.Tables("CASSETTOFISCALE Query")))
            End If
            If (Not (ds.Tables("Collega Query")) Is Nothing) Then
                MyBase.Tables.Add(New Collega_QueryDataTable(ds.Tables("Collega Query")))
            End If
            If (Not (ds.Tables("Vies Query")) Is Nothing) Then
                MyBase.Tables.Add(New Vies_QueryDataTable(ds.Tables("Vies Query")))
            End If
            If (Not (ds.Tables("Diario")) Is Nothing) Then
                MyBase.Tables.Add(New DiarioDataTable(ds.Tables("Diario")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableANAGRAFEP = CType(MyBase.Tables("ANAGRAFEP"),ANAGRAFEPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANAGRAFEP) Is Nothing) Then
                Me.tableANAGRAFEP.InitVars
            End If
        End If
        Me.tableANAGRAFES = CType(MyBase.Tables("ANAGRAFES"),ANAGRAFESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANAGRAFES) Is Nothing) Then
                Me.tableANAGRAFES.InitVars
            End If
        End If
        Me.tableAnno = CType(MyBase.Tables("Anno"),AnnoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnno) Is Nothing) Then
                Me.tableAnno.InitVars
            End If
        End If
        Me.tableAnnoUB = CType(MyBase.Tables("AnnoUB"),AnnoUBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnnoUB) Is Nothing) Then
                Me.tableAnnoUB.InitVars
            End If
        End If
        Me.tableAteco = CType(MyBase.Tables("Ateco"),AtecoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAteco) Is Nothing) Then
                Me.tableAteco.InitVars
            End If
        End If
        Me.tableCancella = CType(MyBase.Tables("Cancella"),CancellaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCancella) Is Nothing) Then
                Me.tableCancella.InitVars
            End If
        End If
        Me.tableCariche = CType(MyBase.Tables("Cariche"),CaricheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCariche) Is Nothing) Then
                Me.tableCariche.InitVars
            End If
        End If
        Me.tableCarta = CType(MyBase.Tables("Carta"),CartaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCarta) Is Nothing) Then
                Me.tableCarta.InitVars
            End If
        End If
        Me.tableCASSETTOFISCALE = CType(MyBase.Tables("CASSETTOFISCALE"),CASSETTOFISCALEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCASSETTOFISCALE) Is Nothing) Then
                Me.tableCASSETTOFISCALE.InitVars
            End If
        End If
        Me.tableCollega = CType(MyBase.Tables("Collega"),CollegaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCollega) Is Nothing) Then
                Me.tableCollega.InitVars
            End If
        End If
        Me.tableCollocazione = CType(MyBase.Tables("Collocazione"),CollocazioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCollocazione) Is Nothing) Then
                Me.tableCollocazione.InitVars
            End If
        End If
        Me.tableDEPOSITARIO = CType(MyBase.Tables("DEPOSITARIO"),DEPOSITARIODataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEPOSITARIO) Is Nothing) Then
                Me.tableDEPOSITARIO.InitVars
            End If
        End If
        Me.tableDocumento = CType(MyBase.Tables("Documento"),DocumentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumento) Is Nothing) Then
                Me.tableDocumento.InitVars
            End If
        End If
        Me.tablefinanziamento = CType(MyBase.Tables("finanziamento"),finanziamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefinanziamento) Is Nothing) Then
                Me.tablefinanziamento.InitVars
            End If
        End If
        Me.tableIndirizzo = CType(MyBase.Tables("Indirizzo"),IndirizzoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIndirizzo) Is Nothing) Then
                Me.tableIndirizzo.InitVars
            End If
        End If
        Me.tableInterroga = CType(MyBase.Tables("Interroga"),InterrogaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInterroga) Is Nothing) Then
                Me.tableInterroga.InitVars
            End If
        End If
        Me.tableNatura_Giuridica = CType(MyBase.Tables("Natura_Giuridica"),Natura_GiuridicaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNatura_Giuridica) Is Nothing) Then
                Me.tableNatura_Giuridica.InitVars
            End If
        End If
        Me.tablePratiche = CType(MyBase.Tables("Pratiche"),PraticheDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePratiche) Is Nothing) Then
                Me.tablePratiche.InitVars
            End If
        End If
        Me.tableProgrCarta = CType(MyBase.Tables("ProgrCarta"),ProgrCartaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProgrCarta) Is Nothing) Then
                Me.tableProgrCarta.InitVars
            End If
        End If
        Me.tableProt = CType(MyBase.Tables("Prot"),ProtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProt) Is Nothing) Then
                Me.tableProt.InitVars
            End If
        End If
        Me.tableProv = CType(MyBase.Tables("Prov"),ProvDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProv) Is Nothing) Then
                Me.tableProv.InitVars
            End If
        End If
        Me.tableReparto = CType(MyBase.Tables("Reparto"),RepartoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReparto) Is Nothing) Then
                Me.tableReparto.InitVars
            End If
        End If
        Me.tableSettore = CType(MyBase.Tables("Settore"),SettoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettore) Is Nothing) Then
                Me.tableSettore.InitVars
            End If
        End If
        Me.tableStato = CType(MyBase.Tables("Stato"),StatoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStato) Is Nothing) Then
                Me.tableStato.InitVars
            End If
        End If
        Me.tableTipo = CType(MyBase.Tables("Tipo"),TipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipo) Is Nothing) Then
                Me.tableTipo.InitVars
            End If
        End If
        Me.tableUnico = CType(MyBase.Tables("Unico"),UnicoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnico) Is Nothing) Then
                Me.tableUnico.InitVars
            End If
        End If
        Me.tableVies = CType(MyBase.Tables("Vies"),ViesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVies) Is Nothing) Then
                Me.tableVies.InitVars
            End If
        End If
        Me.tableAnagrafeP_Query = CType(MyBase.Tables("AnagrafeP Query"),AnagrafeP_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagrafeP_Query) Is Nothing) Then
                Me.tableAnagrafeP_Query.InitVars
            End If
        End If
        Me.tableCarta_Query = CType(MyBase.Tables("Carta Query"),Carta_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCarta_Query) Is Nothing) Then
                Me.tableCarta_Query.InitVars
            End If
        End If
        Me.tableCarta_senza_corrispondenza_con__AnagrafeP = CType(MyBase.Tables("Carta senza corrispondenza con  AnagrafeP"),Carta_senza_corrispondenza_con__AnagrafePDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCarta_senza_corrispondenza_con__AnagrafeP) Is Nothing) Then
                Me.tableCarta_senza_corrispondenza_con__AnagrafeP.InitVars
            End If
        End If
        Me.tableCASSETTOFISCALE_Query = CType(MyBase.Tables("CASSETTOFISCALE Query"),CASSETTOFISCALE_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCASSETTOFISCALE_Query) Is Nothing) Then
                Me.tableCASSETTOFISCALE_Query.InitVars
            End If
        End If
        Me.tableCollega_Query = CType(MyBase.Tables("Collega Query"),Collega_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCollega_Query) Is Nothing) Then
                Me.tableCollega_Query.InitVars
            End If
        End If
        Me.tableVies_Query = CType(MyBase.Tables("Vies Query"),Vies_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVies_Query) Is Nothing) Then
                Me.tableVies_Query.InitVars
            End If
        End If
        Me.tableDiario = CType(MyBase.Tables("Diario"),DiarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiario) Is Nothing) Then
                Me.tableDiario.InitVars
            End If
        End If
        Me.relationCollegaPratiche = Me.Relations("CollegaPratiche")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "databaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/databaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableANAGRAFEP = New ANAGRAFEPDataTable()
        MyBase.Tables.Add(Me.tableANAGRAFEP)
        Me.tableANAGRAFES = New ANAGRAFESDataTable()
        MyBase.Tables.Add(Me.tableANAGRAFES)
        Me.tableAnno = New AnnoDataTable()
        MyBase.Tables.Add(Me.tableAnno)
        Me.tableAnnoUB = New AnnoUBDataTable()
        MyBase.Tables.Add(Me.tableAnnoUB)
        Me.tableAteco = New AtecoDataTable()
        MyBase.Tables.Add(Me.tableAteco)
        Me.tableCancella = New CancellaDataTable()
        MyBase.Tables.Add(Me.tableCancella)
        Me.tableCariche = New CaricheDataTable()
        MyBase.Tables.Add(Me.tableCariche)
        Me.tableCarta = New CartaDataTable()
        MyBase.Tables.Add(Me.tableCarta)
        Me.tableCASSETTOFISCALE = New CASSETTOFISCALEDataTable()
        MyBase.Tables.Add(Me.tableCASSETTOFISCALE)
        Me.tableCollega = New CollegaDataTable()
        MyBase.Tables.Add(Me.tableCollega)
        Me.tableCollocazione = New CollocazioneDataTable()
        MyBase.Tables.Add(Me.tableCollocazione)
        Me.tableDEPOSITARIO = New DEPOSITARIODataTable()
        MyBase.Tables.Add(Me.tableDEPOSITARIO)
        Me.tableDocumento = New DocumentoDataTable()
        MyBase.Tables.Add(Me.tableDocumento)
        Me.tablefinanziamento = New finanziamentoDataTable()
        MyBase.Tables.Add(Me.tablefinanziamento)
        Me.tableIndirizzo = New IndirizzoDataTable()
        MyBase.Tables.Add(Me.tableIndirizzo)
        Me.tableInterroga = New InterrogaDataTable()
        MyBase.Tables.Add(Me.tableInterroga)
        Me.tableNatura_Giuridica = New Natura_GiuridicaDataTable()
        MyBase.Tables.Add(Me.tableNatura_Giuridica)
        Me.tablePratiche = New PraticheDataTable()
        MyBase.Tables.Add(Me.tablePratiche)
        Me.tableProgrCarta = New ProgrCartaDataTable()
        MyBase.Tables.Add(Me.tableProgrCarta)
        Me.tableProt = New ProtDataTable()
        MyBase.Tables.Add(Me.tableProt)
        Me.tableProv = New ProvDataTable()
        MyBase.Tables.Add(Me.tableProv)
        Me.tableReparto = New RepartoDataTable()
        MyBase.Tables.Add(Me.tableReparto)
        Me.tableSettore = New SettoreDataTable()
        MyBase.Tables.Add(Me.tableSettore)
        Me.tableStato = New StatoDataTable()
        MyBase.Tables.Add(Me.tableStato)
        Me.tableTipo = New TipoDataTable()
        MyBase.Tables.Add(Me.tableTipo)
        Me.tableUnico = New UnicoDataTable()
        MyBase.Tables.Add(Me.tableUnico)
        Me.tableVies = New ViesDataTable()
        MyBase.Tables.Add(Me.tableVies)
        Me.tableAnagrafeP_Query = New AnagrafeP_QueryDataTable()
        MyBase.Tables.Add(Me.tableAnagrafeP_Query)
        Me.tableCarta_Query = New Carta_QueryDataTable()
        MyBase.Tables.Add(Me.tableCarta_Query)
        Me.tableCarta_senza_corrispondenza_con__AnagrafeP = New Carta_senza_corrispondenza_con__AnagrafePDataTable()
        MyBase.Tables.Add(Me.tableCarta_senza_corrispondenza_con__AnagrafeP)
        Me.tableCASSETTOFISCALE_Query = New CASSETTOFISCALE_QueryDataTable()
        MyBase.Tables.Add(Me.tableCASSETTOFISCALE_Query)
        Me.tableCollega_Query = New Collega_QueryDataTable()
        MyBase.Tables.Add(Me.tableCollega_Query)
        Me.tableVies_Query = New Vies_QueryDataTable()
        MyBase.Tables.Add(Me.tableVies_Query)
        Me.tableDiario = New DiarioDataTable()
        MyBase.Tables.Add(Me.tableDiario)
        Me.relationCollegaPratiche = New Global.System.Data.DataRelation("CollegaPratiche", New Global.System.Data.DataColumn() {Me.tableCollega.N_PratColumn}, New Global.System.Data.DataColumn() {Me.tablePratiche.N_PratColumn}, false)
        Me.Relations.Add(Me.relationCollegaPratiche)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANAGRAFEP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANAGRAFES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnno() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnnoUB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAteco() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCancella() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCariche() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCarta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCASSETTOFISCALE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCollega() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCollocazione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDEPOSITARIO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDocumento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializefinanziamento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIndirizzo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInterroga() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNatura_Giuridica() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePratiche() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProgrCarta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReparto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSettore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStato() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTipo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnico() As Boolean
        Return false
    End Function
    
End Class
