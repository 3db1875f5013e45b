Imports Diario

''' <summary>Form1's registry of persons and companies, its prints, and the Interrogazioni tab.</summary>
Public Class Form1RegistryTests
    ''' <summary>
    ''' Kept as dd/MM/yyyy text, because it is compared with values rendered as text.
    ''' </summary>
    Private Shared ReadOnly Today As String = Date.Today.ToString("dd/MM/yyyy")

    Private Shared Sub Pick(combo As ComboBox, item As String)
        combo.SelectedIndex = combo.Items.IndexOf(item)
    End Sub

    ''' <summary>Tabelle ▸ Gesione Anagrafe, a mode box and a subject type.</summary>
    Private Shared Sub Mode(f As Diario.Form1, box As CheckBox, type As String)
        ' Each call clicks the menu again, focuses the box before ticking it, then picks the type,
        ' so a test can switch mode and type partway through.
        f.GestioneAnagrafeToolStripMenuItem.PerformClick()
        box.Focus()
        box.Checked = True
        Pick(f.Cbo10, type)
    End Sub

    <Fact>
    Public Sub InsertAPersonAfterVerifyingTheTaxCode()
        Using f = OpenForm1()
            Mode(f, f.C38, "P")
            Assert.True(f.Panel7.Visible)
            ' Cmd7 checks the code against the registry. A new code is expected to open Panel5
            ' with the next ID, 4, and copy the code into T2.
            f.T14.Text = "GLLLNE90A41F205Z"
            f.Cmd7.PerformClick()
            Assert.True(f.Panel5.Visible)
            Assert.Equal("4", f.L23.Text)
            Assert.Equal("GLLLNE90A41F205Z", f.T2.Text)
            f.T6.Text = "GIALLI ELENA"
            Pick(f.Cbo16, "S")
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd5.PerformClick()
            ' Dal defaults to "00/00/0000", Tipo to P, and Agg to today's date.
            Assert.Equal({"4|GIALLI ELENA|GLLLNE90A41F205Z|00/00/0000|S|P|" & Today}, Rows("SELECT ID, Cognome, Codice, Dal, Gestito, Tipo, Agg FROM ANAGRAFEP WHERE ID = 4"))
            Assert.Equal({"GIALLI ELENA"}, Column(f.DataGridView6, 1))
        End Using
    End Sub

    <Fact>
    Public Sub InsertACompanyWithItsRepresentative()
        Using f = OpenForm1()
            Mode(f, f.C38, "S")
            ' A new VAT number is expected to open Panel6 with ID 3, after the two seeded
            ' companies.
            f.T14.Text = "05556660011"
            f.Cmd7.PerformClick()
            Assert.True(f.Panel6.Visible)
            Assert.Equal("3", f.L25.Text)
            f.T7.Text = "GAMMA SNC"
            f.T8.Text = "VIA ROMA 1"
            ' The city typed in lower case is expected to be stored as TORINO.
            f.Cbo17.Text = "torino"
            Pick(f.Cbo24, "S")
            ' Picking the representative is expected to put his subject ID, 2, in L26.
            Pick(f.Cbo22, "BIANCHI LUCA")
            Assert.Equal("2", f.L26.Text)
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd6.PerformClick()
            ' The entered number is expected in both Codice and Partita, and Cancellata is
            ' expected to default to "00/00/0000".
            Assert.Equal({"3|GAMMA SNC|VIA ROMA 1|TORINO|05556660011|05556660011|BIANCHI LUCA|2|S|00/00/0000|" & Today},
                         Rows("SELECT ID, Denominazione, Sede, Citta, Codice, Partita, Rappresentante, ID_Pers, Gestito, Cancellata, Agg FROM ANAGRAFES WHERE ID = 3"))
            Assert.Equal({"GAMMA SNC"}, Column(f.DataGridView7, 1))
        End Using
    End Sub

    <Fact>
    Public Sub VerifyRefusesATaxCodeAlreadyPresent()
        Using f = OpenForm1()
            Mode(f, f.C38, "S")
            ' This is ALFA SRL's code, and the person code below is BIANCHI LUCA's; both are
            ' expected to be refused as duplicates.
            f.T14.Text = "01234560157"
            Answer(DialogResult.OK)
            f.Cmd7.PerformClick()
            Mode(f, f.C38, "P")
            f.T14.Text = "BNCLCU80A01F205X"
            Answer(DialogResult.OK)
            f.Cmd7.PerformClick()
            Assert.Equal({"DUPLICAZIONE: IL SOGGETTO E' GIA' PRESENTE  !", "DUPLICAZIONE: IL SOGGETTO E' GIA' PRESENTE  !"}, Shown)
            Assert.False(f.C38.Checked)
            Assert.False(f.Panel5.Visible)
            Assert.Equal(3, Query("SELECT * FROM ANAGRAFEP").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ModifyAPersonThenACompanyRowPicksOnlyTheCompany()
        Using f = OpenForm1()
            Mode(f, f.C39, "P")
            ' Persons are listed by name, so row 1 is ROSSI MARIO with ID 1.
            Assert.Equal({"BIANCHI LUCA", "ROSSI MARIO", "VERDI ANNA"}, Column(f.DataGridView5, 1))
            ClickCell(f.DataGridView5, 1, 1)
            Assert.True(f.Panel5.Visible)
            Assert.Equal("1", f.L23.Text)
            f.T1.Text = "VIA VERDI 3"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd5.PerformClick()
            ' Dal is expected to keep its previous value after the edit.
            Assert.Equal({"ROSSI MARIO|VIA VERDI 3|00/00/0000"}, Rows("SELECT Cognome, Residenza, Dal FROM ANAGRAFEP WHERE ID = 1"))
            f.C39.Checked = True
            Pick(f.Cbo10, "S")
            ' After switching to type S, the grid is expected to carry the company columns, such
            ' as NOTE at index 19.
            Assert.Equal("NOTE", f.DataGridView5.Columns(19).HeaderText)
            Assert.Equal("TIPO", f.DataGridView5.Columns(12).HeaderText.ToUpperInvariant())
            ' Panel5 is hidden by hand, so the checks below show that the company click opens
            ' Panel6 alone.
            f.Panel5.Visible = False
            ClickCell(f.DataGridView5, 1, 1)
            Assert.False(f.Panel5.Visible)
            Assert.True(f.Panel6.Visible)
            Assert.Equal("BETA SPA", f.T7.Text)
            ' ROSSI, with his new address, is picked first and BIANCHI LUCA last. T1 ending empty
            ' shows that ROSSI's address was not carried over to BIANCHI.
            For Each row In {1, 0}
                f.C39.Checked = False
                f.C39.Checked = True
                Pick(f.Cbo10, "P")
                ClickCell(f.DataGridView5, 1, row)
            Next
            Assert.Equal("BIANCHI LUCA", f.T6.Text)
            Assert.Equal("", f.T1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ModifyACompany()
        ' BETA's VAT number, representative and representative ID are cleared before the form
        ' loads.
        Using f = OpenForm1("UPDATE ANAGRAFES SET Partita = NULL, Rappresentante = NULL, ID_Pers = NULL WHERE ID = 2")
            Mode(f, f.C39, "S")
            ClickCell(f.DataGridView5, 1, 0)
            Assert.Equal("ALFA SRL", f.T7.Text)
            ' An unset Cancellata is expected to display as "00/00/0000".
            Assert.Equal("00/00/0000", f.M11.Text)
            f.T8.Text = "CORSO ITALIA 5"
            f.Cbo17.Text = "MILANO"
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd6.PerformClick()
            ' ALFA SRL is ID 1, and Agg is expected to become today's date.
            Assert.Equal({"ALFA SRL|CORSO ITALIA 5|MILANO|00/00/0000|" & Today}, Rows("SELECT Denominazione, Sede, Citta, Cancellata, Agg FROM ANAGRAFES WHERE ID = 1"))
            ' In DataGridView7, row 0 is ALFA SRL, whose representative has ID 1.
            ClickCell(f.DataGridView7, 1, 0)
            Assert.Equal("00/00/0000", f.M11.Text)
            Assert.Equal(Today, f.M10.Text)
            Assert.Equal("1", f.L26.Text)
            ' BETA, with no VAT number and no representative, stays in DataGridView7 while ALFA is
            ' picked; a click on it then must not keep ALFA's values.
            For Each row In {1, 0}
                f.C39.Checked = False
                f.C39.Checked = True
                Pick(f.Cbo10, "S")
                ClickCell(f.DataGridView5, 1, row)
                ' Only BETA, row 1, is saved inside the loop; ALFA is picked last.
                If row = 1 Then Answer(DialogResult.Yes, DialogResult.OK) : f.Cmd6.PerformClick()
            Next
            ClickCell(f.DataGridView7, 1, 0)
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd6.PerformClick()
            ' Rows renders the NULL columns as empty text, so "BETA SPA||" means the columns
            ' stayed NULL.
            Assert.Equal({"BETA SPA||"}, Rows("SELECT Denominazione, Partita, ID_Pers FROM ANAGRAFES WHERE ID = 2"))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteAPersonAndACompanyAndLeaveThroughTheExitPictures()
        Using f = OpenForm1()
            Mode(f, f.C40, "P")
            ' Row 2 in name order is VERDI ANNA, and in the company list row 1 is BETA SPA.
            ClickCell(f.DataGridView5, 1, 2)
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd5.PerformClick()
            Assert.Equal({"BIANCHI LUCA", "ROSSI MARIO"}, Rows("SELECT Cognome FROM ANAGRAFEP ORDER BY Cognome"))
            Mode(f, f.C40, "S")
            ClickCell(f.DataGridView5, 1, 1)
            Answer(DialogResult.Yes, DialogResult.OK)
            f.Cmd6.PerformClick()
            Assert.Equal({"ALFA SRL"}, Rows("SELECT Denominazione FROM ANAGRAFES"))
            Mode(f, f.C39, "P")
            ClickCell(f.DataGridView5, 1, 0)
            ' Clicking PictureBox4 is expected to hide Panel5 and untick C39; PictureBox5 does the
            ' same for Panel6.
            Raise(f.PictureBox4, "OnClick")
            Assert.False(f.Panel5.Visible)
            Assert.False(f.C39.Checked)
            Mode(f, f.C39, "S")
            ClickCell(f.DataGridView5, 1, 0)
            Raise(f.PictureBox5, "OnClick")
            Assert.False(f.Panel6.Visible)
            Assert.False(f.C39.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub PrintsShowManagedAndUnmanagedPersonsAndCompanies()
        Using f = OpenForm1()
            f.GestioneAnagrafeToolStripMenuItem.PerformClick()
            ' The caption is trimmed because the label text carries padding.
            Assert.Equal("Visual. / Stampa  Società NGestite", f.C37.Text.Trim())
            f.C34.Checked = True
            Assert.True(f.ReportViewer5.Visible)
            ' The persons expected after C34 are BIANCHI and ROSSI, and after C35 only VERDI.
            Assert.Equal({"BIANCHI LUCA", "ROSSI MARIO"}, Report(f.ReportViewer5, "COGNOME"))
            f.C35.Checked = True
            Assert.False(f.C34.Checked)
            Assert.Equal({"VERDI ANNA"}, Report(f.ReportViewer5, "COGNOME"))
            f.C36.Checked = True
            ' The company expected after C36 is ALFA and after C37 BETA. Each tick is expected to
            ' clear the previous box, and C38 is expected to hide the viewer.
            Assert.Equal({"ALFA SRL"}, Report(f.ReportViewer5, "DENOMINAZIONE"))
            f.C37.Checked = True
            Assert.False(f.C36.Checked)
            Assert.Equal({"BETA SPA"}, Report(f.ReportViewer5, "DENOMINAZIONE"))
            f.C38.Checked = True
            Assert.False(f.C37.Checked)
            Assert.False(f.ReportViewer5.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub QueryShowsTheWholePositionOfASubject()
        ' ROSSI (ID 1) gets a card, a drawer and a custodian entry. The company drawer for ALFA
        ' also uses subject 1, and DELTA SAS names him as SOCIO through ID_Pers 1.
        Using f = OpenForm1("INSERT INTO Carta (NCarta, Nominativo, Scadenza, Gestito, ID_Soggetto) VALUES (12, 'ROSSI MARIO', " & Stored(New Date(2027, 5, 1)) & ", 'S', 1)",
                            "INSERT INTO CASSETTOFISCALE (ID_Soggetto, Denominazione, Codice_Fiscale, Scadenza) VALUES (1, 'ROSSI MARIO', 'RSSMRA70A01H501U', " & Stored(New Date(2027, 2, 1)) & "), (1, 'ALFA SRL', '01234560157', " & Stored(New Date(2026, 9, 30)) & ")",
                            "INSERT INTO DEPOSITARIO (ID_SOGG, TIPO, SOGGETTO, DAL, AL, CESSATO) VALUES ('1', 'P', 'ROSSI MARIO', " & Stored(New Date(2020, 1, 1)) & ", '00/00/0000', 'N')",
                            "INSERT INTO ANAGRAFES (ID, Denominazione, Codice, Carica, ID_Pers) VALUES (3, 'DELTA SAS', '09998880011', 'SOCIO', '1')")
            f.InterrogazioniToolStripMenuItem.PerformClick()
            Assert.Same(f.TabPage8, f.TabControl2.SelectedTab)
            f.C41.Checked = True
            Pick(f.Cbo25, "ROSSI MARIO")
            Assert.Equal("1", f.L51.Text)
            ' DataSource is assigned straight to a DataTable variable, which relies on Option
            ' Strict Off.
            Dim position As DataTable = f.DataGridView8.DataSource
            Assert.Equal({"SOGGETTO", "NCARTA", "SCADENZA", "CASSETTO", "DEPOSITARIO_DAL", "DEPOSITARIO_AL", "CESSATO", "SOCIETA", "NOMINA", "CODICE_FISCALE"}, position.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName.ToUpperInvariant()))
            ' One row is expected per company ROSSI is tied to: ALFA as AMMINISTRATORE and DELTA
            ' as SOCIO. Dates are rendered as dd/MM/yyyy, and the rows are sorted so that row
            ' order does not matter.
            Assert.Equal({"ROSSI MARIO|12|01/05/2027|01/02/2027|01/01/2020|00/00/0000|N|ALFA SRL|AMMINISTRATORE|RSSMRA70A01H501U",
                          "ROSSI MARIO|12|01/05/2027|01/02/2027|01/01/2020|00/00/0000|N|DELTA SAS|SOCIO|RSSMRA70A01H501U"},
                         position.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) If(TypeOf v Is Date, CDate(v).ToString("dd/MM/yyyy"), Convert.ToString(v))))).OrderBy(Function(s) s))
            f.C42.Checked = True
            Assert.False(f.C41.Checked)
            Pick(f.Cbo25, "ALFA SRL")
            position = f.DataGridView8.DataSource
            ' For a company, NCARTA is expected to be empty, CASSETTO to hold its own drawer
            ' expiry, and SOCIETA to be the company itself.
            Assert.Equal("ALFA SRL||30/09/2026|ALFA SRL|AMMINISTRATORE|01234560157", String.Join("|", {"SOGGETTO", "NCARTA", "CASSETTO", "SOCIETA", "NOMINA", "CODICE_FISCALE"}.Select(Function(c) If(TypeOf position.Rows(0)(c) Is Date, CDate(position.Rows(0)(c)).ToString("dd/MM/yyyy"), Convert.ToString(position.Rows(0)(c))))))
            f.C41.Checked = True
            Pick(f.Cbo25, "VERDI ANNA")
            position = f.DataGridView8.DataSource
            ' VERDI has no linked records, so the single row holds only the name and the code,
            ' with the eight columns between them empty.
            Assert.Equal({"VERDI ANNA", "", "", "", "", "", "", "", "", "VRDNNA75A41L219K"}, position.Rows.Cast(Of DataRow).Single().ItemArray.Select(Function(v) Convert.ToString(v)))
            ' Leaving the tab and coming back is expected to untick C41 and clear L51 and Cbo25.
            f.TabControl2.SelectedTab = f.TabPage1
            f.TabControl2.SelectedTab = f.TabPage8
            Assert.False(f.C41.Checked)
            Assert.Equal("", f.L51.Text)
            Assert.Empty(f.Cbo25.Items)
        End Using
    End Sub
End Class
