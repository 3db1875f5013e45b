Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("databaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class databaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableANAGRAFEP As ANAGRAFEPDataTable
    
    Private tableANAGRAFES As ANAGRAFESDataTable
    
    Private tableAnno As AnnoDataTable
    
    Private tableAnnoUB As AnnoUBDataTable
    
    Private tableAteco As AtecoDataTable
    
    Private tableCancella As CancellaDataTable
    
    Private tableCariche As CaricheDataTable
    
    Private tableCarta As CartaDataTable
    
    Private tableCASSETTOFISCALE As CASSETTOFISCALEDataTable
    
    Private tableCollega As CollegaDataTable
    
    Private tableCollocazione As CollocazioneDataTable
    
    Private tableDEPOSITARIO As DEPOSITARIODataTable
    
    Private tableDocumento As DocumentoDataTable
    
    Private tablefinanziamento As finanziamentoDataTable
    
    Private tableIndirizzo As IndirizzoDataTable
    
    Private tableInterroga As InterrogaDataTable
    
    Private tableNatura_Giuridica As Natura_GiuridicaDataTable
    
    Private tablePratiche As PraticheDataTable
    
    Private tableProgrCarta As ProgrCartaDataTable
    
    Private tableProt As ProtDataTable
    
    Private tableProv As ProvDataTable
    
    Private tableReparto As RepartoDataTable
    
    Private tableSettore As SettoreDataTable
    
    Private tableStato As StatoDataTable
    
    Private tableTipo As TipoDataTable
    
    Private tableUnico As UnicoDataTable
    
    Private tableVies As ViesDataTable
    
    Private tableAnagrafeP_Query As AnagrafeP_QueryDataTable
    
    Private tableCarta_Query As Carta_QueryDataTable
    
    Private tableCarta_senza_corrispondenza_con__AnagrafeP As Carta_senza_corrispondenza_con__AnagrafePDataTable
    
    Private tableCASSETTOFISCALE_Query As CASSETTOFISCALE_QueryDataTable
    
    Private tableCollega_Query As Collega_QueryDataTable
    
    Private tableVies_Query As Vies_QueryDataTable
    
    Private tableDiario As DiarioDataTable
    
    Private relationCollegaPratiche As Global.System.Data.DataRelation
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ANAGRAFEP() As ANAGRAFEPDataTable
        Get
            Return Me.tableANAGRAFEP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ANAGRAFES() As ANAGRAFESDataTable
        Get
            Return Me.tableANAGRAFES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Anno() As AnnoDataTable
        Get
            Return Me.tableAnno
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AnnoUB() As AnnoUBDataTable
        Get
            Return Me.tableAnnoUB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ateco() As AtecoDataTable
        Get
            Return Me.tableAteco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cancella() As CancellaDataTable
        Get
            Return Me.tableCancella
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cariche() As CaricheDataTable
        Get
            Return Me.tableCariche
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Carta() As CartaDataTable
        Get
            Return Me.tableCarta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CASSETTOFISCALE() As CASSETTOFISCALEDataTable
        Get
            Return Me.tableCASSETTOFISCALE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Collega() As CollegaDataTable
        Get
            Return Me.tableCollega
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Collocazione() As CollocazioneDataTable
        Get
            Return Me.tableCollocazione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DEPOSITARIO() As DEPOSITARIODataTable
        Get
            Return Me.tableDEPOSITARIO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Documento() As DocumentoDataTable
        Get
            Return Me.tableDocumento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property finanziamento() As finanziamentoDataTable
        Get
            Return Me.tablefinanziamento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Indirizzo() As IndirizzoDataTable
        Get
            Return Me.tableIndirizzo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Interroga() As InterrogaDataTable
        Get
            Return Me.tableInterroga
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Natura_Giuridica() As Natura_GiuridicaDataTable
        Get
            Return Me.tableNatura_Giuridica
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pratiche() As PraticheDataTable
        Get
            Return Me.tablePratiche
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProgrCarta() As ProgrCartaDataTable
        Get
            Return Me.tableProgrCarta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Prot() As ProtDataTable
        Get
            Return Me.tableProt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Prov() As ProvDataTable
        Get
            Return Me.tableProv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reparto() As RepartoDataTable
        Get
            Return Me.tableReparto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Settore() As SettoreDataTable
        Get
            Return Me.tableSettore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stato() As StatoDataTable
        Get
            Return Me.tableStato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tipo() As TipoDataTable
        Get
            Return Me.tableTipo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Unico() As UnicoDataTable
        Get
            Return Me.tableUnico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vies() As ViesDataTable
        Get
            Return Me.tableVies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AnagrafeP_Query() As AnagrafeP_QueryDataTable
        Get
            Return Me.tableAnagrafeP_Query
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Carta_Query() As Carta_QueryDataTable
        Get
            Return Me.tableCarta_Query
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Carta_senza_corrispondenza_con__AnagrafeP() As Carta_senza_corrispondenza_con__AnagrafePDataTable
        Get
            Return Me.tableCarta_senza_corrispondenza_con__AnagrafeP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CASSETTOFISCALE_Query() As CASSETTOFISCALE_QueryDataTable
        Get
            Return Me.tableCASSETTOFISCALE_Query
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Collega_Query() As Collega_QueryDataTable
        Get
            Return Me.tableCollega_Query
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vies_Query() As Vies_QueryDataTable
        Get
            Return Me.tableVies_Query
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Diario() As DiarioDataTable
        Get
            Return Me.tableDiario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
End Class
