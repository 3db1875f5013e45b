Option Strict Off
Option Explicit On

Partial Public Class databaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ANAGRAFESRow
        Inherits Global.System.Data.DataRow
        
        Private tableANAGRAFES As ANAGRAFESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Partita() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.PartitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Partita' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.PartitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cost() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.CostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cost' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CCIAA() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.CCIAAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CCIAA' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.CCIAAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REA() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.REAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'REA' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.REAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stato() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.StatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ateco() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.AtecoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ateco' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.AtecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Attivita() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.AttivitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Attivita' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.AttivitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Capitale() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.CapitaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Capitale' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.CapitaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Albo() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.AlboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Albo' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.AlboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iban() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.IbanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Iban' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.IbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndirizzoE() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.IndirizzoEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndirizzoE' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.IndirizzoEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndirizzoPEC() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.IndirizzoPECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndirizzoPEC' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.IndirizzoPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rappresentante() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.RappresentanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rappresentante' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.RappresentanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carica() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.CaricaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Carica' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.CaricaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataN() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.DataNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataN' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.DataNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScadenzaN() As Date
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.ScadenzaNColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ScadenzaN' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.ScadenzaNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Studio() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.StudioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Studio' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.StudioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.Tel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tel1' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.Tel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.Cel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cel1' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.Cel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax1() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.Fax1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fax1' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.Fax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ref1() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.Ref1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ref1' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.Ref1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.Tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tel2' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.Tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.Cel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cel2' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.Cel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax2() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.Fax2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fax2' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.Fax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ref2() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.Ref2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ref2' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.Ref2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note1() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.Note1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note1' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.Note1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note2() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.Note2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note2' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.Note2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sito() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.SitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sito' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.SitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Agg() As Date
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.AggColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Agg' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.AggColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gestito() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.GestitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Gestito' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.GestitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Forma() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.FormaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Forma' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.FormaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dal() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.DalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dal' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.DalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Pers() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.ID_PersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_Pers' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.ID_PersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GEUNI() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.GEUNIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GEUNI' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.GEUNIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNICO() As String
            Get
                Try 
                    Return CType(Me(Me.tableANAGRAFES.UNICOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UNICO' nella tabella 'ANAGRAFES' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANAGRAFES.UNICOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
