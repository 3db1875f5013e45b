Imports Diario

''' <summary>The jobs of the Diario window, through the form and the shipped database.</summary>
Public Class DiarioTests
    ''' <summary>
    ''' FreshDatabase runs before the form is constructed, so whatever the form reads while loading
    ''' comes from the reset database.
    ''' </summary>
    Private Shared Function Open() As Diario.Diario
        FreshDatabase()
        Dim f As New Diario.Diario()
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>Gestione ▸ Inserisci, answered Yes.</summary>
    Private Shared Sub Add(f As Diario.Diario, day As Date, nota As String, associato As String, gruppo As String, importo As String)
        ' The menu click comes first and the fields are set after it. The two queued replies, Yes
        ' then OK, match the two INSERIMENTO NOTA messages that the insert test expects.
        f.InserisciToolStripMenuItem.PerformClick()
        f.D1.Value = day
        f.T1.Text = nota
        f.Cbo1.Text = associato
        f.Cbo2.Text = gruppo
        f.T2.Text = importo
        Answer(DialogResult.Yes, DialogResult.OK)
        f.Cmd1.PerformClick()
    End Sub

    ''' <summary>
    ''' Report output is read from the one DataGridView among ReportViewer1's child controls, and
    ''' Single() throws if there is none or more than one.
    ''' </summary>
    Private Shared Function Report(f As Diario.Diario) As DataGridView
        Return f.ReportViewer1.Controls.OfType(Of DataGridView).Single()
    End Function

    <Fact>
    Public Sub InsertStoresTheNoteWithAnEmptyAmountAsZero()
        Using f = Open()
            ' The associate and group are given in lower case and the amount is left empty, to
            ' check upper-casing and that an empty amount is stored as 0.
            Add(f, New Date(2026, 3, 5), "Quota d'iscrizione", "rossi", "alfa", "")
            Dim row As DataRow = Query("SELECT * FROM Diario").Rows.Cast(Of DataRow).Single()
            Assert.Equal(New Date(2026, 3, 5), row("DATA"))
            Assert.Equal("Quota d'iscrizione", row("NOTA"))
            Assert.Equal("ROSSI", row("ASSOCIATO"))
            Assert.Equal("ALFA", row("GRUPPO"))
            Assert.Equal(0L, Convert.ToInt64(row("IMPORTO")))
            ' Only the part before the first colon of each recorded message is compared, one entry
            ' per message shown.
            Assert.Equal({"INSERIMENTO NOTA", "INSERIMENTO NOTA"}, Shown.Select(Function(s) s.Split(":"c)(0).Trim()))
            ' Cbo1 is expected to list the stored associate once, in upper case, as soon as the
            ' insert completes.
            Assert.Equal({"ROSSI"}, f.Cbo1.Items.Cast(Of Object).Select(Function(o) CStr(o)))
            ' Column 1 carries the date as dd/MM/yyyy and column 5 the amount with a euro sign and
            ' a decimal comma, so 0 becomes "€ 0,00".
            Assert.Equal("05/03/2026", Column(f.DataGridView1, 1).Single())
            Assert.Equal("€ 0,00", Column(f.DataGridView1, 5).Single())
        End Using
    End Sub

    <Fact>
    Public Sub InsertAnsweredNoStoresNothing()
        Using f = Open()
            f.InserisciToolStripMenuItem.PerformClick()
            f.T1.Text = "Nota"
            ' Only one reply is queued: the prompt is refused with No, so no second message
            ' follows and nothing is written.
            Answer(DialogResult.No)
            f.Cmd1.PerformClick()
            Assert.Equal(0, Query("SELECT * FROM Diario").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ModifyRewritesThePickedNote()
        Using f = Open()
            Add(f, New Date(2026, 1, 20), "Prima", "ROSSI", "ALFA", "10")
            Add(f, New Date(2026, 2, 1), "Seconda", "BIANCHI", "BETA", "20")
            f.ModificaToolStripMenuItem.PerformClick()
            ' With two notes, row 0 holds the later one and row 1 the earlier one. This test and
            ' the delete test both rely on that order.
            ClickCell(f.DataGridView1, 2, 1)
            Assert.Equal("Prima", f.T1.Text)
            Assert.False(f.DataGridView1.Visible)
            f.T1.Text = "Prima, corretta"
            f.T2.Text = "999999,99"
            ' On focus loss the amount is expected to be regrouped: "999999,99" becomes
            ' "999.999,99", with a dot every three integer digits.
            Raise(f.T2, "OnLostFocus")
            Assert.Equal("999.999,99", f.T2.Text)
            ' This is the value that is actually saved; it reads back as 1234.5.
            f.T2.Text = "1.234,50"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd1.PerformClick()
            ' ORDER BY ID follows insertion order, so row 0 is the edited note and its date must
            ' be unchanged.
            Dim rows As DataTable = Query("SELECT NOTA, IMPORTO, DATA FROM Diario ORDER BY ID")
            Assert.Equal("Prima, corretta", rows.Rows(0)("NOTA"))
            Assert.Equal(New Date(2026, 1, 20), rows.Rows(0)("DATA"))
            Assert.Equal(1234.5, Convert.ToDouble(rows.Rows(0)("IMPORTO")))
            Assert.Equal("Seconda", rows.Rows(1)("NOTA"))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesThePickedNote()
        Using f = Open()
            Add(f, New Date(2026, 1, 20), "Prima", "ROSSI", "ALFA", "10")
            Add(f, New Date(2026, 2, 1), "Seconda", "BIANCHI", "BETA", "20")
            f.EliminaToolStripMenuItem.PerformClick()
            ' This first Cmd1 press comes before any row is picked, and the count check shows it
            ' deleted nothing.
            Answer(DialogResult.Yes)
            f.Cmd1.PerformClick()
            Assert.Equal(2, Query("SELECT * FROM Diario").Rows.Count)
            ' Row 0 is the later note, Seconda, so Prima is the note that remains.
            ClickCell(f.DataGridView1, 2, 0)
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd1.PerformClick()
            Assert.Equal({"Prima"}, Query("SELECT NOTA FROM Diario").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        End Using
    End Sub

    <Fact>
    Public Sub SearchByAssociateReportsOnlyHisNotes()
        Using f = Open()
            ' Three notes over two associates and two groups: ROSSI has the first and third, and
            ' ALFA has the first and second.
            Add(f, New Date(2026, 1, 20), "Prima", "ROSSI", "ALFA", "10")
            Add(f, New Date(2026, 2, 1), "Seconda", "BIANCHI", "ALFA", "20")
            Add(f, New Date(2026, 3, 1), "Terza", "ROSSI", "BETA", "30")
            f.PerAssociazioneToolStripMenuItem.PerformClick()
            ' Picking an associate is expected to switch to TabPage2 and hide Panel2. Pump lets
            ' the selection handling finish before the checks.
            f.Cbo3.SelectedIndex = f.Cbo3.Items.IndexOf("ROSSI")
            Pump()
            Assert.Same(f.TabPage2, f.TabControl2.SelectedTab)
            Assert.False(f.Panel2.Visible)
            ' Column 2 holds the note text, and the report runs newest first, so Terza comes
            ' before Prima.
            Assert.Equal({"Terza", "Prima"}, Column(Report(f), 2))
        End Using
    End Sub

    <Fact>
    Public Sub SearchByGroupReportsOnlyItsNotes()
        Using f = Open()
            Add(f, New Date(2026, 1, 20), "Prima", "ROSSI", "ALFA", "10")
            Add(f, New Date(2026, 2, 1), "Seconda", "BIANCHI", "ALFA", "20")
            Add(f, New Date(2026, 3, 1), "Terza", "ROSSI", "BETA", "30")
            f.PerGruppoToolStripMenuItem.PerformClick()
            f.Cbo4.SelectedIndex = f.Cbo4.Items.IndexOf("ALFA")
            Pump()
            ' ALFA holds Prima and Seconda, again newest first.
            Assert.Equal({"Seconda", "Prima"}, Column(Report(f), 2))
        End Using
    End Sub

    <Fact>
    Public Sub ViewTabShowsAllNotesNewestFirst()
        Using f = Open()
            Add(f, New Date(2026, 1, 20), "Gennaio", "ROSSI", "ALFA", "10")
            Add(f, New Date(2026, 3, 5), "Marzo", "ROSSI", "ALFA", "10")
            Add(f, New Date(2025, 12, 1), "Dicembre", "ROSSI", "ALFA", "10")
            ' Selecting the tab directly, without a search, lists every note; the one dated in the
            ' previous year comes last.
            f.TabControl2.SelectedTab = f.TabPage2
            Pump()
            Assert.Equal({"Marzo", "Gennaio", "Dicembre"}, Column(Report(f), 2))
        End Using
    End Sub
End Class
