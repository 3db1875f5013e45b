Imports Diario

''' <summary>The typed DataSet, filled from the program's database as the forms connect to it.</summary>
Public Class DataSetTests
    ''' <summary>The program's OleDbDataAdapter (the Jet stand-in), on the given form's connection string.</summary>
    Private Shared Sub Fill(ds As DataSet, table As String, connString As String)
        ' Assembly.GetType looks the OleDb types up in the Diario assembly itself and returns
        ' Nothing for a name that assembly does not define, so CreateInstance then throws instead
        ' of falling back to another provider.
        Dim program As Reflection.Assembly = GetType(Diario.Diario).Assembly
        Dim connection As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbConnection"), connString)
        Dim adapter As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbDataAdapter"), "SELECT * FROM " & table, connection)
        ' This is a late-bound call, which only compiles with Option Strict Off. Fill puts the
        ' rows in a table named after the queried table, so a typed table of that name receives
        ' them.
        adapter.Fill(ds, table)
    End Sub

    <Fact>
    Public Sub TypedTablesReadWhatTheFormsStored()
        Using f = OpenForm1()
            ' Stores one card through Form1 before the note is added, so each of the two Single()
            ' calls below finds exactly one row.
            f.GestioneCNSToolStripMenuItem.PerformClick()
            f.C7.Checked = True
            f.Cbo1.SelectedIndex = f.Cbo1.Items.IndexOf("BIANCHI LUCA")
            f.Cbo2.SelectedIndex = 0
            f.M1.Text = "31/01/2029"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd1.PerformClick()
            Using d As New Diario.Diario()
                d.Show()
                d.InserisciToolStripMenuItem.PerformClick()
                d.D1.Value = New Date(2026, 4, 2)
                d.T1.Text = "Rinnovo"
                d.Cbo1.Text = "Rossi"
                d.Cbo2.Text = "Alfa"
                d.T2.Text = "1.234,50"
                Answer(DialogResult.Yes, DialogResult.OK)
                d.Cmd1.PerformClick()

                ' Each table is filled through the connection string of the form that wrote it.
                Dim ds As New databaseDataSet()
                Fill(ds, "Diario", d.ConnString)
                Fill(ds, "Carta", f.ConnString)
                ' Single() throws unless exactly one note exists, so a doubled insert fails here
                ' rather than at a later assertion.
                Dim note As databaseDataSet.DiarioRow = ds.Diario.Single()
                Assert.Equal(New Date(2026, 4, 2), note.DATA)
                ' The associate was typed as "Rossi" and is expected back upper-cased.
                Assert.Equal("ROSSI", note.ASSOCIATO)
                ' The text "1.234,50" uses a dot for thousands and a comma for decimals, and is
                ' expected back as 1234.5.
                Assert.Equal(1234.5D, note.IMPORTO)
                Dim card As databaseDataSet.CartaRow = ds.Carta.Single()
                ' The Carta table starts empty in this test, so the first card number is expected
                ' to be 1.
                Assert.Equal(1, card.NCarta)
                Assert.Equal(New Date(2029, 1, 31), card.Scadenza)
                ' BIANCHI LUCA is expected to carry subject ID 2, the same value the card tests
                ' read from L1.
                Assert.Equal(2, card.ID_Soggetto)
                ' Nothing in the test sets Rilascio, so it stays DBNull, while Gestito holds the
                ' value picked in Cbo2.
                Assert.True(card.IsRilascioNull())
                Assert.False(card.IsGestitoNull())
            End Using
        End Using
    End Sub
End Class
