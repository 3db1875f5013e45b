Imports Diario

''' <summary>Form1's start and close, the CNS cards and their prints.</summary>
Public Class Form1CnsTests
    ''' <summary>
    ''' Shared, so the seeds in Open and the assertions about "today" use the same day, captured
    ''' when the class is first used.
    ''' </summary>
    Private Shared ReadOnly Today As Date = Date.Today

    ''' <summary>ROSSI and VERDI hold cards, NERI's has expired, and 7 is in the pool of free numbers.</summary>
    Private Shared Function Open() As Diario.Form1
        ' Seeds three cards relative to today. ROSSI's expires in 30 days and is marked S, VERDI's
        ' expired 3 days ago and is marked N, and NERI's expired 10 days ago and is marked S.
        ' ProgrCarta receives the spare number 7.
        Return OpenForm1("INSERT INTO Carta (NCarta, Nominativo, Scadenza, Gestito, ID_Soggetto) VALUES (12, 'ROSSI MARIO', " & Stored(Today.AddDays(30)) & ", 'S', 1), (5, 'VERDI ANNA', " & Stored(Today.AddDays(-3)) & ", 'N', 3), (9, 'NERI PAOLO', " & Stored(Today.AddDays(-10)) & ", 'S', 4)",
                         "INSERT INTO ProgrCarta (N) VALUES (7)")
    End Function


    <Fact>
    Public Sub StartShowsStatusAndAsksBeforeClosing()
        Using f = Open()
            Assert.False(f.TabControl2.Visible)
            Assert.StartsWith("Nome PC:", f.ToolStripStatusLabel1.Text)
            Assert.StartsWith("Indirizzo IP:", f.ToolStripStatusLabel2.Text)
            Assert.Equal("Data corrente: " & Today.ToString("dd/MM/yyyy"), f.ToolStripStatusLabel3.Text)
            Assert.StartsWith("Release", f.ToolStripStatusLabel5.Text)
            ' Two No replies are queued, one for the Exit menu item and one for Close. Both
            ' refusals must leave the form visible and record the same prompt twice.
            Answer(DialogResult.No)
            f.EsciToolStripMenuItem.PerformClick()
            Answer(DialogResult.No)
            f.Close()
            Pump()
            Assert.Equal({"Chiudi: Chiudere il Programma?", "Chiudi: Chiudere il Programma?"}, Shown)
            Assert.True(f.Visible)
            f.GestioneCNSToolStripMenuItem.PerformClick()
            Assert.True(f.TabControl2.Visible)
            ' After the menu has shown the tab control, ToolStripButton6 is expected to hide it
            ' again.
            f.ToolStripButton6.PerformClick()
            Assert.False(f.TabControl2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CardListsFilterAndSort()
        Using f = Open()
            f.GestioneCNSToolStripMenuItem.PerformClick()
            Assert.Equal(3, f.DataGridView1.Rows.Count)
            f.C1.Checked = True
            ' Card numbers are expected in numeric order, 5, 9, 12; a text sort would put "12"
            ' before "5".
            Assert.Equal({"5", "9", "12"}, Column(f.DataGridView1, 0))
            f.C2.Checked = True
            ' The test expects only one of these boxes to stay ticked at a time.
            Assert.False(f.C1.Checked)
            Assert.Equal({"NERI PAOLO", "ROSSI MARIO", "VERDI ANNA"}, Column(f.DataGridView1, 1))
            f.C3.Checked = True
            ' NERI's is the only card that is both expired and marked S.
            Assert.Equal({"NERI PAOLO"}, Column(f.DataGridView1, 1))
            f.C4.Checked = True
            ' These are the two cards marked S, in the order they were seeded.
            Assert.Equal({"ROSSI MARIO", "NERI PAOLO"}, Column(f.DataGridView1, 1))
            f.C5.Checked = True
            ' VERDI's is the only card marked N.
            Assert.Equal({"VERDI ANNA"}, Column(f.DataGridView1, 1))
            f.C6.Checked = True
            ' These are the two expired cards, read here from column 2.
            Assert.Equal({"NERI PAOLO", "VERDI ANNA"}, Column(f.DataGridView1, 2))
        End Using
    End Sub

    <Fact>
    Public Sub InsertStoresACardForTheChosenPersonWithTheNextNumber()
        Using f = Open()
            f.GestioneCNSToolStripMenuItem.PerformClick()
            f.C7.Checked = True
            Assert.True(f.Panel1.Visible)
            ' The number offered is 13, one past the highest stored number (12), not the pooled 7.
            Assert.Equal("13", f.Cbo3.Text)
            f.Cbo1.SelectedIndex = f.Cbo1.Items.IndexOf("BIANCHI LUCA")
            ' L1 is expected to show BIANCHI LUCA's subject ID, 2.
            Assert.Equal("2", f.L1.Text)
            f.Cbo2.SelectedIndex = 0
            f.M1.Text = Today.AddYears(3).ToString("dd/MM/yyyy")
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd1.PerformClick()
            ' Rows joins the columns with "|" and is expected to render the date as dd/MM/yyyy.
            Assert.Contains("13|BIANCHI LUCA|" & Today.AddYears(3).ToString("dd/MM/yyyy") & "|S|2", Rows("SELECT NCarta, Nominativo, Scadenza, Gestito, ID_Soggetto FROM Carta"))
            Assert.False(f.Panel1.Visible)
            Assert.Equal(4, f.DataGridView1.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub InsertRefusesAPersonWithACardAndEmptyFields()
        Using f = Open()
            f.GestioneCNSToolStripMenuItem.PerformClick()
            f.C7.Checked = True
            f.Cbo1.SelectedIndex = f.Cbo1.Items.IndexOf("ROSSI MARIO")
            f.Cbo2.SelectedIndex = 0
            f.M1.Text = "01/01/2030"
            ' ROSSI MARIO already holds card 12. Both queued OKs are consumed: the duplicate
            ' message comes first and the missing-fields message second, and no row is added.
            Answer(DialogResult.OK, DialogResult.OK)
            f.Cmd1.PerformClick()
            Assert.Equal({"DUPLICAZIONE: IL SOGGETTO E' GIA' PRESENTE  !", "ERRORE.........: ERRORE- ALCUNI CAMPI NON SONO STATI INSERITI ! "}, Shown)
            Assert.Equal(3, Query("SELECT * FROM Carta").Rows.Count)
            ' Shown is cleared so the next two refusals can be checked on their own.
            Shown.Clear()
            f.Cbo1.SelectedIndex = f.Cbo1.Items.IndexOf("BIANCHI LUCA")
            ' First the Gestito value is emptied, then the date; each attempt is expected to fail
            ' with the same missing-fields message.
            f.Cbo2.Text = ""
            Answer(DialogResult.OK)
            f.Cmd1.PerformClick()
            f.Cbo2.Text = "S"
            f.M1.Text = ""
            Answer(DialogResult.OK)
            f.Cmd1.PerformClick()
            Dim missing As String = "ERRORE.........: ERRORE- ALCUNI CAMPI NON SONO STATI INSERITI ! "
            Assert.Equal({missing, missing}, Shown)
            Assert.Equal(3, Query("SELECT * FROM Carta").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub InvalidExpiryDateIsRefused()
        Using f = Open()
            f.GestioneCNSToolStripMenuItem.PerformClick()
            f.C7.Checked = True
            ' "31/02/2026" fits the mask but is not a real date. On focus loss it is refused, and
            ' the box is expected to be left incomplete.
            f.M1.Text = "31/02/2026"
            Answer(DialogResult.OK)
            Raise(f.M1, "OnLostFocus")
            Assert.Equal({": ATTENZIONE! DATA ERRATA !"}, Shown)
            Assert.False(f.M1.MaskCompleted)
        End Using
    End Sub

    <Fact>
    Public Sub ModifyStoresTheEditedCardAndTakesItsNumberFromThePool()
        Using f = Open()
            f.GestioneCNSToolStripMenuItem.PerformClick()
            f.C8.Checked = True
            f.Cbo4.Focus()
            f.Cbo4.SelectedIndex = f.Cbo4.Items.IndexOf("VERDI ANNA")
            ' After picking VERDI ANNA, the grid is expected to hold only her card.
            Assert.Equal({"VERDI ANNA"}, Column(f.DataGridView1, 2))
            f.DataGridView1.Focus()
            ClickCell(f.DataGridView1, 2, 0)
            Assert.True(f.Panel1.Visible)
            Assert.Equal("3", f.L1.Text)
            ' Cbo3 starts at VERDI's current number, 5, and is then changed to the pooled 7.
            Assert.Equal("5", f.Cbo3.Text)
            f.Cbo3.Text = "7"
            f.Cbo2.Text = "S"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd1.PerformClick()
            ' VERDI now holds 7 and is marked S. ProgrCarta ends up empty, so 7 has left the pool
            ' and 5 was not put back.
            Assert.Equal({"12|ROSSI MARIO|S|1", "7|VERDI ANNA|S|3", "9|NERI PAOLO|S|4"}, Rows("SELECT NCarta, Nominativo, Gestito, ID_Soggetto FROM Carta ORDER BY ID"))
            Assert.Empty(Query("SELECT * FROM ProgrCarta").Rows)
            f.C1.Checked = True
            ClickCell(f.DataGridView1, 1, 0)
            ' After C1 is ticked, a grid click is expected not to open Panel1.
            Assert.False(f.Panel1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteReturnsTheNumberToThePoolThatC10Offers()
        Using f = Open()
            f.GestioneCNSToolStripMenuItem.PerformClick()
            f.C9.Checked = True
            f.Cbo4.SelectedIndex = f.Cbo4.Items.IndexOf("ROSSI MARIO")
            ' With the list narrowed to ROSSI MARIO, row 0 is his card, number 12.
            ClickCell(f.DataGridView1, 2, 0)
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd1.PerformClick()
            Assert.Equal({"5", "9"}, Rows("SELECT NCarta FROM Carta ORDER BY NCarta"))
            ' The deleted number 12 joins 7 in ProgrCarta.
            Assert.Equal({"7", "12"}, Rows("SELECT N FROM ProgrCarta ORDER BY N"))
            f.C7.Checked = True
            f.C10.Checked = True
            ' The pooled numbers are offered in ascending order.
            Assert.Equal({"7", "12"}, f.Cbo3.Items.Cast(Of Object).Select(Function(o) CStr(o)))
        End Using
    End Sub

    <Fact>
    Public Sub PrintsSelectTheirCardsAndUntickingShowsAllManaged()
        Using f = Open()
            f.GestioneCNSToolStripMenuItem.PerformClick()
            f.TabControl2.SelectedTab = f.TabPage5
            f.C11.Checked = True
            ' Report returns the values of the named field in the rows rendered by the viewer.
            ' ROSSI's is the only card that is marked S and not expired.
            Assert.Equal({"ROSSI MARIO"}, Report(f.ReportViewer1, "NOMINATIVO"))
            f.C12.Checked = True
            ' These are the two S cards, in numeric order.
            Assert.Equal({"9", "12"}, Report(f.ReportViewer1, "NCARTA"))
            f.C13.Checked = True
            ' The two S cards again, this time by name.
            Assert.Equal({"NERI PAOLO", "ROSSI MARIO"}, Report(f.ReportViewer1, "NOMINATIVO"))
            f.C14.Checked = True
            Assert.Equal({"VERDI ANNA"}, Report(f.ReportViewer1, "NOMINATIVO"))
            f.C15.Checked = True
            ' The two expired cards. Ticking C11 afterwards is expected to clear C15.
            Assert.Equal({"NERI PAOLO", "VERDI ANNA"}, Report(f.ReportViewer1, "NOMINATIVO"))
            f.C11.Checked = True
            Assert.False(f.C15.Checked)
            Assert.Equal({"ROSSI MARIO"}, Report(f.ReportViewer1, "NOMINATIVO"))
            ' Unticking C11 leaves every S card, by name.
            f.C11.Checked = False
            Assert.Equal({"NERI PAOLO", "ROSSI MARIO"}, Report(f.ReportViewer1, "NOMINATIVO"))
        End Using
    End Sub
End Class
