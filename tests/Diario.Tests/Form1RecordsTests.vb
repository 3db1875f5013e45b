Imports System.Drawing
Imports Diario

''' <summary>Form1's deleted companies, custodian of accounting records and tax drawer.</summary>
Public Class Form1RecordsTests
    Private Shared ReadOnly Today As Date = Date.Today

    ''' <summary>
    ''' IndexOf returns -1 for an item that is not listed, and setting SelectedIndex to -1 clears
    ''' the selection instead of throwing.
    ''' </summary>
    Private Shared Sub Pick(combo As ComboBox, item As String)
        combo.SelectedIndex = combo.Items.IndexOf(item)
    End Sub

    <Fact>
    Public Sub DeletedCompanyInsertStoresTheChosenCompany()
        ' BETA SPA is seeded as already listed, so only ALFA SRL can be added.
        Using f = OpenForm1("INSERT INTO Cancella (ID_Soggetto, Denominazione, Codice_Fiscale, Partita_IVA, Data) VALUES (2, 'BETA SPA', '07654320963', '07654320963', '01/02/2026')")
            f.SocietaCancellateToolStripMenuItem.PerformClick()
            Assert.Equal({"BETA SPA"}, Column(f.DataGridView2, 2))
            f.C17.Checked = True
            Assert.True(f.Panel2.Visible)
            ' The date box is expected to be prefilled with today's date.
            Assert.Equal(Today.ToString("dd/MM/yyyy"), f.M2.Text)
            Pick(f.Cbo5, "ALFA SRL")
            Assert.Equal("1", f.L10.Text)
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd2.PerformClick()
            ' The same number is expected in both Codice_Fiscale and Partita_IVA, and the date is
            ' read back as dd/MM/yyyy.
            Assert.Contains("1|ALFA SRL|01234560157|01234560157|" & Today.ToString("dd/MM/yyyy"), Rows("SELECT ID_Soggetto, Denominazione, Codice_Fiscale, Partita_IVA, Data FROM Cancella"))
            ' OnClick is protected, so it is reached by reflection with NonPublic and Instance
            ' flags. GetMethod returns Nothing, and the call throws, if the control's type has no
            ' such method.
            f.P2.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.P2, {EventArgs.Empty})
            Assert.False(f.Panel2.Visible)
            Assert.False(f.C17.Checked)
            ' The grid is expected to be refreshed, in name order, with both companies.
            Assert.Equal({"ALFA SRL", "BETA SPA"}, Column(f.DataGridView2, 2))
            f.C16.Checked = True
            Assert.Equal({"ALFA SRL", "BETA SPA"}, Column(f.DataGridView2, 2))
            f.TabControl2.SelectedTab = f.TabPage4
            Assert.Equal({"ALFA SRL", "BETA SPA"}, Report(f.ReportViewer2, "DENOMINAZIONE"))
        End Using
    End Sub

    <Fact>
    Public Sub DeletedCompanyInsertRefusesAListedCompanyAndEmptyFields()
        Using f = OpenForm1("INSERT INTO Cancella (ID_Soggetto, Denominazione, Codice_Fiscale, Partita_IVA, Data) VALUES (2, 'BETA SPA', '07654320963', '07654320963', '01/02/2026')")
            f.SocietaCancellateToolStripMenuItem.PerformClick()
            f.C17.Checked = True
            ' Four refusals are set up: one press with nothing picked, then ALFA with an empty
            ' date, then BETA, which is already listed and gets the duplicate message followed by
            ' the missing-fields message. Each refusal consumes one OK.
            Answer(DialogResult.OK)
            f.Cmd2.PerformClick()
            Pick(f.Cbo5, "ALFA SRL")
            f.M2.Text = ""
            Answer(DialogResult.OK)
            f.Cmd2.PerformClick()
            Pick(f.Cbo5, "BETA SPA")
            f.M2.Text = "01/03/2026"
            Answer(DialogResult.OK, DialogResult.OK)
            f.Cmd2.PerformClick()
            Dim missing As String = "ERRORE.........: ERRORE- ALCUNI CAMPI NON SONO STATI INSERITI ! "
            Assert.Equal({missing, missing, "DUPLICAZIONE: IL SOGGETTO E' GIA' PRESENTE  !", missing}, Shown)
            ' Only the seeded row remains.
            Assert.Equal(1, Query("SELECT * FROM Cancella").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DeletedCompanyModifyAndDelete()
        Using f = OpenForm1("INSERT INTO Cancella (ID_Soggetto, Denominazione, Codice_Fiscale, Partita_IVA, Data) VALUES (2, 'BETA SPA', '07654320963', '07654320963', '01/02/2026'), (1, 'ALFA SRL', '01234560157', '01234560157', '01/01/2026')")
            f.SocietaCancellateToolStripMenuItem.PerformClick()
            f.C18.Checked = True
            ' Row 1 is BETA SPA even though it was seeded first, so the grid is expected in name
            ' order.
            ClickCell(f.DataGridView2, 2, 1)
            Assert.Equal("BETA SPA", f.Cbo5.Text)
            f.M2.Text = "15/02/2026"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd2.PerformClick()
            ' Only BETA's date has changed.
            Assert.Equal({"ALFA SRL|01/01/2026", "BETA SPA|15/02/2026"}, Rows("SELECT Denominazione, Data FROM Cancella ORDER BY Denominazione"))
            f.C19.Checked = True
            ' Row 0 is ALFA SRL, which is the row deleted.
            ClickCell(f.DataGridView2, 2, 0)
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd2.PerformClick()
            Assert.Equal({"BETA SPA"}, Rows("SELECT Denominazione FROM Cancella"))
            Assert.Equal({"BETA SPA"}, Column(f.DataGridView2, 2))
        End Using
    End Sub

    <Fact>
    Public Sub CustodianInsertForAPersonAndACompany()
        Using f = OpenForm1()
            f.DepositarioToolStripMenuItem.PerformClick()
            ' After type P, ROSSI MARIO can be picked; after type S, BETA SPA can.
            f.C24.Checked = True
            Pick(f.Cbo6, "P")
            Pick(f.Cbo7, "ROSSI MARIO")
            Assert.Equal("1", f.L16.Text)
            ' Only the start date is given, so the row is expected to get "00/00/0000" in AL and N
            ' in CESSATO.
            f.M3.Text = "01/01/2020"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd3.PerformClick()
            f.C24.Checked = True
            Pick(f.Cbo6, "S")
            Pick(f.Cbo7, "BETA SPA")
            Assert.Equal("2", f.L16.Text)
            Assert.Equal("07654320963", f.L18.Text)
            f.M3.Text = "01/01/2019"
            ' With an end date given, CESSATO is expected to be S.
            f.M4.Text = "31/12/2024"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd3.PerformClick()
            Assert.Equal({"1|P|ROSSI MARIO|RSSMRA70A01H501U|01/01/2020|00/00/0000|N", "2|S|BETA SPA|07654320963|01/01/2019|31/12/2024|S"},
                         Rows("SELECT ID_SOGG, TIPO, SOGGETTO, CODICE, DAL, AL, CESSATO FROM DEPOSITARIO ORDER BY ID"))
        End Using
    End Sub

    <Fact>
    Public Sub CustodianInsertRefusesAnEmptyStartDate()
        Using f = OpenForm1()
            f.DepositarioToolStripMenuItem.PerformClick()
            f.C24.Checked = True
            Pick(f.Cbo6, "P")
            Pick(f.Cbo7, "ROSSI MARIO")
            ' An empty start date is refused, and nothing reaches DEPOSITARIO.
            f.M3.Text = ""
            Answer(DialogResult.OK)
            f.Cmd3.PerformClick()
            Assert.Equal({"ERRORE.........: ERRORE- ALCUNI CAMPI NON SONO STATI INSERITI ! "}, Shown)
            Assert.Empty(Query("SELECT * FROM DEPOSITARIO").Rows)
        End Using
    End Sub

    ''' <summary>
    ''' DAL is seeded as a date-time text while AL is plain dd/MM/yyyy text or "00/00/0000". ROSSI
    ''' is active (N) and BETA has ceased (S).
    ''' </summary>
    Private Const Custodians As String = "INSERT INTO DEPOSITARIO (ID_SOGG, TIPO, SOGGETTO, CODICE, DAL, AL, CESSATO) VALUES ('1', 'P', 'ROSSI MARIO', 'RSSMRA70A01H501U', '2020-01-01 00:00:00', '00/00/0000', 'N'), ('2', 'S', 'BETA SPA', '07654320963', '2019-01-01 00:00:00', '31/12/2024', 'S')"

    <Fact>
    Public Sub CustodianListsMarkActiveAndCeasedAndPrintThem()
        Using f = OpenForm1(Custodians)
            f.DepositarioToolStripMenuItem.PerformClick()
            f.C26.Checked = True
            ' Ticking C20 is expected to clear C26.
            f.C20.Checked = True
            Assert.False(f.C26.Checked)
            Assert.Equal({"BETA SPA", "ROSSI MARIO"}, Column(f.DataGridView3, 3))
            ' In name order row 1 is ROSSI, the active subject, whose cell 7 is yellow; BETA's
            ' cell in row 0 is not.
            Assert.Equal(Color.Yellow, f.DataGridView3.Rows(1).Cells(7).Style.BackColor)
            Assert.NotEqual(Color.Yellow, f.DataGridView3.Rows(0).Cells(7).Style.BackColor)
            f.C26.Checked = True
            f.C21.Checked = True
            Assert.False(f.C26.Checked)
            Assert.Equal(Color.Red, f.DataGridView3.Rows(0).Cells(3).Style.BackColor)
            f.C22.Checked = True
            Assert.True(f.ReportViewer3.Visible)
            ' The print after C22 holds only ROSSI, who is active, and the print after C23 holds
            ' only BETA, who has ceased.
            Assert.Equal({"ROSSI MARIO"}, Report(f.ReportViewer3, "SOGGETTO"))
            f.C23.Checked = True
            Assert.Equal({"BETA SPA"}, Report(f.ReportViewer3, "SOGGETTO"))
            f.C26.Checked = True
            ' Clicking the menu again is expected to untick C26 and hide the report.
            f.DepositarioToolStripMenuItem.PerformClick()
            Assert.False(f.C26.Checked)
            Assert.False(f.ReportViewer3.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CustodianModifyAfterACardInsertAndDelete()
        Using f = OpenForm1(Custodians)
            f.GestioneCNSToolStripMenuItem.PerformClick()
            ' A card insert is entered and left first; the custodian modify below must still work
            ' after it.
            f.C7.Checked = True
            f.C7.Checked = False
            f.DepositarioToolStripMenuItem.PerformClick()
            f.C25.Checked = True
            ' Row 1 in name order is ROSSI MARIO.
            ClickCell(f.DataGridView3, 3, 1)
            Assert.Equal("ROSSI MARIO", f.Cbo7.Text)
            ' Setting an end date is expected to turn CESSATO to S and stamp AGG with today's
            ' date.
            f.M4.Text = "30/06/2026"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd3.PerformClick()
            Assert.Equal({"AGGIORNAMENTO SOGGETTO: VUOI AGGIORNARE QUESTO SOGGETTO ? ", "AGGIORNAMENTO SOGGETTO: IL SOGGETTO E' STATO AGGIORNATO  !"}, Shown)
            Assert.Contains("ROSSI MARIO|30/06/2026|S|" & Today.ToString("dd/MM/yyyy"), Rows("SELECT SOGGETTO, AL, CESSATO, AGG FROM DEPOSITARIO"))
            f.C26.Checked = True
            ' Row 0 is BETA SPA, which is deleted.
            ClickCell(f.DataGridView3, 3, 0)
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd3.PerformClick()
            Assert.Equal({"ROSSI MARIO"}, Rows("SELECT SOGGETTO FROM DEPOSITARIO"))
        End Using
    End Sub

    <Fact>
    Public Sub CustodianModifyOfAPersonAfterACompanyInsertKeepsThePersonsData()
        ' The seed statements run in the order given, so only ROSSI remains before BETA is
        ' inserted through the form.
        Using f = OpenForm1(Custodians, "DELETE FROM DEPOSITARIO WHERE TIPO = 'S'")
            f.DepositarioToolStripMenuItem.PerformClick()
            f.C24.Checked = True
            Pick(f.Cbo6, "S")
            Pick(f.Cbo7, "BETA SPA")
            f.M3.Text = "01/01/2018"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd3.PerformClick()
            f.C25.Checked = True
            ' ROSSI, row 1, is saved unchanged right after the company insert. His code and dates
            ' must not take on BETA's values.
            ClickCell(f.DataGridView3, 3, 1)
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd3.PerformClick()
            Assert.Equal({"1|P|ROSSI MARIO|RSSMRA70A01H501U|01/01/2020|00/00/0000", "2|S|BETA SPA|07654320963|01/01/2018|00/00/0000"},
                         Rows("SELECT ID_SOGG, TIPO, SOGGETTO, CODICE, DAL, AL FROM DEPOSITARIO ORDER BY ID"))
        End Using
    End Sub

    ''' <summary>
    ''' BETA's drawer expires before ROSSI's.
    ''' </summary>
    Private Shared ReadOnly Drawers As String = "INSERT INTO CASSETTOFISCALE (ID_Soggetto, Denominazione, Codice_Fiscale, Scadenza, Aggiornamento) VALUES (2, 'BETA SPA', '07654320963', " & Stored(New Date(2026, 3, 1)) & ", '01/01/2026'), (1, 'ROSSI MARIO', 'RSSMRA70A01H501U', " & Stored(New Date(2027, 1, 15)) & ", '01/01/2026')"

    <Fact>
    Public Sub TaxDrawerViewsAndPrints()
        Using f = OpenForm1(Drawers)
            f.CassettoFiscaleToolStripMenuItem.PerformClick()
            f.C27.Checked = True
            Assert.Equal({"BETA SPA", "ROSSI MARIO"}, Column(f.DataGridView4, 3))
            f.C28.Checked = True
            ' ROSSI, whose expiry is later, is expected first here.
            Assert.Equal({"ROSSI MARIO", "BETA SPA"}, Column(f.DataGridView4, 3))
            f.C29.Checked = True
            Assert.Equal({"BETA SPA", "ROSSI MARIO"}, Report(f.ReportViewer4, "DENOMINAZIONE"))
            f.C30.Checked = True
            ' The expiry dates print as dd/MM/yyyy, earliest first.
            Assert.Equal({"01/03/2026", "15/01/2027"}, Report(f.ReportViewer4, "SCADENZA"))
        End Using
    End Sub

    <Fact>
    Public Sub TaxDrawerInsertForAPersonAndACompany()
        Using f = OpenForm1(Custodians)
            f.DepositarioToolStripMenuItem.PerformClick()
            ' The custodian list is loaded first, so DataGridView3 holds two rows. Picking type S
            ' below must leave it at two rows.
            f.C20.Checked = True
            f.CassettoFiscaleToolStripMenuItem.PerformClick()
            f.C31.Checked = True
            Pick(f.Cbo8, "P")
            Pick(f.Cbo9, "VERDI ANNA")
            ' L19 is expected to show VERDI ANNA's subject ID, 3.
            Assert.Equal("3", f.L19.Text)
            f.M5.Text = "31/10/2027"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd4.PerformClick()
            Pick(f.Cbo8, "S")
            Assert.Equal(2, f.DataGridView3.Rows.Count)
            Pick(f.Cbo9, "ALFA SRL")
            ' L21 is expected to show ALFA SRL's code once the company is picked.
            Assert.Equal("01234560157", f.L21.Text)
            f.M5.Text = ""
            Answer(DialogResult.OK)
            f.Cmd4.PerformClick()
            ' The empty expiry date is refused with the missing-fields message, which is checked
            ' as the latest entry.
            Assert.Equal("ERRORE.........: ERRORE- ALCUNI CAMPI NON SONO STATI INSERITI ! ", Shown.Last())
            f.M5.Text = "30/04/2027"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd4.PerformClick()
            ' Each row's Aggiornamento is today's date, and the rows follow ID order.
            Assert.Equal({"3|VERDI ANNA|VRDNNA75A41L219K|31/10/2027|" & Today.ToString("dd/MM/yyyy"), "1|ALFA SRL|01234560157|30/04/2027|" & Today.ToString("dd/MM/yyyy")},
                         Rows("SELECT ID_Soggetto, Denominazione, Codice_Fiscale, Scadenza, Aggiornamento FROM CASSETTOFISCALE ORDER BY ID"))
        End Using
    End Sub

    <Fact>
    Public Sub TaxDrawerModifyAndDelete()
        Using f = OpenForm1(Drawers)
            f.CassettoFiscaleToolStripMenuItem.PerformClick()
            f.C32.Checked = True
            ' Row 0 is BETA SPA.
            ClickCell(f.DataGridView4, 3, 0)
            Assert.Equal("BETA SPA", f.Cbo9.Text)
            f.M5.Text = "01/03/2028"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd4.PerformClick()
            Assert.Contains("BETA SPA|01/03/2028", Rows("SELECT Denominazione, Scadenza FROM CASSETTOFISCALE"))
            f.C33.Checked = True
            ' Row 1 is ROSSI MARIO, which is deleted, leaving BETA.
            ClickCell(f.DataGridView4, 3, 1)
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd4.PerformClick()
            Assert.Equal({"BETA SPA"}, Rows("SELECT Denominazione FROM CASSETTOFISCALE"))
        End Using
    End Sub
End Class
