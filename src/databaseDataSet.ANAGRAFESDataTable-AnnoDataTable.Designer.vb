Option Strict Off
Option Explicit On

Partial Public Class databaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ANAGRAFESDataTable
        Inherits Global.System.Data.TypedTableBase(Of ANAGRAFESRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GestitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FormaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_PersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Pers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GEUNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGEUNI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNICO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CANCELLATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANCELLATA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ANAGRAFESRow
            Get
                Return CType(Me.Rows(index),ANAGRAFESRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddANAGRAFESRow(ByVal row As ANAGRAFESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddANAGRAFESRow( _
                    ByVal ID As Integer,  _
                    ByVal Denominazione As String,  _
                    ByVal Sede As String,  _
                    ByVal Citta As String,  _
                    ByVal Pr As String,  _
                    ByVal CAP As String,  _
                    ByVal Codice As String,  _
                    ByVal Partita As String,  _
                    ByVal Cost As String,  _
                    ByVal CCIAA As String,  _
                    ByVal REA As String,  _
                    ByVal Stato As String,  _
                    ByVal Ateco As String,  _
                    ByVal Attivita As String,  _
                    ByVal Capitale As String,  _
                    ByVal Tipo As String,  _
                    ByVal Albo As String,  _
                    ByVal Iban As String,  _
                    ByVal IndirizzoE As String,  _
                    ByVal IndirizzoPEC As String,  _
                    ByVal Rappresentante As String,  _
                    ByVal Carica As String,  _
                    ByVal DataN As String,  _
                    ByVal ScadenzaN As Date,  _
                    ByVal Studio As String,  _
                    ByVal Tel1 As String,  _
                    ByVal Cel1 As String,  _
                    ByVal Fax1 As String,  _
                    ByVal Ref1 As String,  _
                    ByVal Tel2 As String,  _
                    ByVal Cel2 As String,  _
                    ByVal Fax2 As String,  _
                    ByVal Ref2 As String,  _
                    ByVal Note1 As String,  _
                    ByVal Note2 As String,  _
                    ByVal Sito As String,  _
                    ByVal Agg As Date,  _
                    ByVal Gestito As String,  _
                    ByVal Forma As String,  _
                    ByVal Dal As String,  _
                    ByVal ID_Pers As String,  _
                    ByVal GEUNI As String,  _
                    ByVal UNICO As String,  _
                    ByVal CANCELLATA As String) As ANAGRAFESRow
            Dim rowANAGRAFESRow As ANAGRAFESRow = CType(Me.NewRow,ANAGRAFESRow)
            Dim columnValuesArray() As Object = New Object() {ID, Denominazione, Sede, Citta, Pr, CAP, Codice, Partita, Cost, CCIAA, REA, Stato, Ateco, Attivita, Capitale, Tipo, Albo, Iban, IndirizzoE, IndirizzoPEC, Rappresentante, Carica, DataN, ScadenzaN, Studio, Tel1, Cel1, Fax1, Ref1, Tel2, Cel2, Fax2, Ref2, Note1, Note2, Sito, Agg, Gestito, Forma, Dal, ID_Pers, GEUNI, UNICO, CANCELLATA}
            rowANAGRAFESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowANAGRAFESRow)
            Return rowANAGRAFESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ANAGRAFESDataTable = CType(MyBase.Clone,ANAGRAFESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ANAGRAFESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDenominazione = MyBase.Columns("Denominazione")
            Me.columnSede = MyBase.Columns("Sede")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnPr = MyBase.Columns("Pr")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnPartita = MyBase.Columns("Partita")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnCCIAA = MyBase.Columns("CCIAA")
            Me.columnREA = MyBase.Columns("REA")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnAteco = MyBase.Columns("Ateco")
            Me.columnAttivita = MyBase.Columns("Attivita")
            Me.columnCapitale = MyBase.Columns("Capitale")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnAlbo = MyBase.Columns("Albo")
            Me.columnIban = MyBase.Columns("Iban")
            Me.columnIndirizzoE = MyBase.Columns("IndirizzoE")
            Me.columnIndirizzoPEC = MyBase.Columns("IndirizzoPEC")
            Me.columnRappresentante = MyBase.Columns("Rappresentante")
            Me.columnCarica = MyBase.Columns("Carica")
            Me.columnDataN = MyBase.Columns("DataN")
            Me.columnScadenzaN = MyBase.Columns("ScadenzaN")
            Me.columnStudio = MyBase.Columns("Studio")
            Me.columnTel1 = MyBase.Columns("Tel1")
            Me.columnCel1 = MyBase.Columns("Cel1")
            Me.columnFax1 = MyBase.Columns("Fax1")
            Me.columnRef1 = MyBase.Columns("Ref1")
            Me.columnTel2 = MyBase.Columns("Tel2")
            Me.columnCel2 = MyBase.Columns("Cel2")
            Me.columnFax2 = MyBase.Columns("Fax2")
            Me.columnRef2 = MyBase.Columns("Ref2")
            Me.columnNote1 = MyBase.Columns("Note1")
            Me.columnNote2 = MyBase.Columns("Note2")
            Me.columnSito = MyBase.Columns("Sito")
            Me.columnAgg = MyBase.Columns("Agg")
            Me.columnGestito = MyBase.Columns("Gestito")
            Me.columnForma = MyBase.Columns("Forma")
            Me.columnDal = MyBase.Columns("Dal")
            Me.columnID_Pers = MyBase.Columns("ID_Pers")
            Me.columnGEUNI = MyBase.Columns("GEUNI")
            Me.columnUNICO = MyBase.Columns("UNICO")
            Me.columnCANCELLATA = MyBase.Columns("CANCELLATA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDenominazione = New Global.System.Data.DataColumn("Denominazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenominazione)
            Me.columnSede = New Global.System.Data.DataColumn("Sede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSede)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnPr = New Global.System.Data.DataColumn("Pr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPr)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnPartita = New Global.System.Data.DataColumn("Partita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartita)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnCCIAA = New Global.System.Data.DataColumn("CCIAA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCIAA)
            Me.columnREA = New Global.System.Data.DataColumn("REA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREA)
            Me.columnStato = New Global.System.Data.DataColumn("Stato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato)
            Me.columnAteco = New Global.System.Data.DataColumn("Ateco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAteco)
            Me.columnAttivita = New Global.System.Data.DataColumn("Attivita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttivita)
            Me.columnCapitale = New Global.System.Data.DataColumn("Capitale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitale)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnAlbo = New Global.System.Data.DataColumn("Albo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbo)
            Me.columnIban = New Global.System.Data.DataColumn("Iban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIban)
            Me.columnIndirizzoE = New Global.System.Data.DataColumn("IndirizzoE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzoE)
            Me.columnIndirizzoPEC = New Global.System.Data.DataColumn("IndirizzoPEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzoPEC)
            Me.columnRappresentante = New Global.System.Data.DataColumn("Rappresentante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRappresentante)
            Me.columnCarica = New Global.System.Data.DataColumn("Carica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarica)
            Me.columnDataN = New Global.System.Data.DataColumn("DataN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataN)
            Me.columnScadenzaN = New Global.System.Data.DataColumn("ScadenzaN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScadenzaN)
            Me.columnStudio = New Global.System.Data.DataColumn("Studio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudio)
            Me.columnTel1 = New Global.System.Data.DataColumn("Tel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel1)
            Me.columnCel1 = New Global.System.Data.DataColumn("Cel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCel1)
            Me.columnFax1 = New Global.System.Data.DataColumn("Fax1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax1)
            Me.columnRef1 = New Global.System.Data.DataColumn("Ref1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef1)
            Me.columnTel2 = New Global.System.Data.DataColumn("Tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel2)
            Me.columnCel2 = New Global.System.Data.DataColumn("Cel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCel2)
            Me.columnFax2 = New Global.System.Data.DataColumn("Fax2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax2)
            Me.columnRef2 = New Global.System.Data.DataColumn("Ref2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef2)
            Me.columnNote1 = New Global.System.Data.DataColumn("Note1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote1)
            Me.columnNote2 = New Global.System.Data.DataColumn("Note2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote2)
            Me.columnSito = New Global.System.Data.DataColumn("Sito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSito)
            Me.columnAgg = New Global.System.Data.DataColumn("Agg", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgg)
            Me.columnGestito = New Global.System.Data.DataColumn("Gestito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestito)
            Me.columnForma = New Global.System.Data.DataColumn("Forma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma)
            Me.columnDal = New Global.System.Data.DataColumn("Dal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDal)
            Me.columnID_Pers = New Global.System.Data.DataColumn("ID_Pers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Pers)
            Me.columnGEUNI = New Global.System.Data.DataColumn("GEUNI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGEUNI)
            Me.columnUNICO = New Global.System.Data.DataColumn("UNICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNICO)
            Me.columnCANCELLATA = New Global.System.Data.DataColumn("CANCELLATA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANCELLATA)
            Me.columnDenominazione.MaxLength = 250
            Me.columnSede.MaxLength = 250
            Me.columnCitta.MaxLength = 250
            Me.columnPr.MaxLength = 50
            Me.columnCAP.MaxLength = 50
            Me.columnCodice.MaxLength = 50
            Me.columnPartita.MaxLength = 50
            Me.columnCost.MaxLength = 255
            Me.columnCCIAA.MaxLength = 50
            Me.columnREA.MaxLength = 50
            Me.columnStato.MaxLength = 50
            Me.columnAteco.MaxLength = 50
            Me.columnAttivita.MaxLength = 536870910
            Me.columnCapitale.MaxLength = 50
            Me.columnTipo.MaxLength = 50
            Me.columnAlbo.MaxLength = 50
            Me.columnIban.MaxLength = 27
            Me.columnIndirizzoE.MaxLength = 250
            Me.columnIndirizzoPEC.MaxLength = 250
            Me.columnRappresentante.MaxLength = 250
            Me.columnCarica.MaxLength = 250
            Me.columnDataN.MaxLength = 255
            Me.columnStudio.MaxLength = 50
            Me.columnTel1.MaxLength = 50
            Me.columnCel1.MaxLength = 50
            Me.columnFax1.MaxLength = 50
            Me.columnRef1.MaxLength = 50
            Me.columnTel2.MaxLength = 50
            Me.columnCel2.MaxLength = 50
            Me.columnFax2.MaxLength = 50
            Me.columnRef2.MaxLength = 50
            Me.columnNote1.MaxLength = 536870910
            Me.columnNote2.MaxLength = 536870910
            Me.columnSito.MaxLength = 50
            Me.columnGestito.MaxLength = 50
            Me.columnForma.MaxLength = 50
            Me.columnDal.MaxLength = 255
            Me.columnID_Pers.MaxLength = 50
            Me.columnGEUNI.MaxLength = 255
            Me.columnUNICO.MaxLength = 255
            Me.columnCANCELLATA.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewANAGRAFESRow() As ANAGRAFESRow
            Return CType(Me.NewRow,ANAGRAFESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ANAGRAFESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ANAGRAFESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ANAGRAFESRowChanged(Me, New ANAGRAFESRowChangeEvent(CType(e.Row,ANAGRAFESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ANAGRAFESRowChanging(Me, New ANAGRAFESRowChangeEvent(CType(e.Row,ANAGRAFESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ANAGRAFESRowDeleted(Me, New ANAGRAFESRowChangeEvent(CType(e.Row,ANAGRAFESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ANAGRAFESRowDeleting(Me, New ANAGRAFESRowChangeEvent(CType(e.Row,ANAGRAFESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveANAGRAFESRow(ByVal row As ANAGRAFESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As databaseDataSet = New databaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ANAGRAFESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AnnoDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnnoRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
    End Class
    
End Class
