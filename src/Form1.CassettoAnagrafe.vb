' Reads and writes the CASSETTOFISCALE, ANAGRAFEP and ANAGRAFES tables through OLE DB on
' ConnString, with each call opening its own connection. The C32 and C33 checkboxes load
' CASSETTOFISCALE into DataGridView4 and set Cmd4's caption to "Aggiorna" or "Elimina". A click on
' the grid then copies the chosen row into L20, L19, Cbo9, L21 and M5 and empties the grid, and
' Cmd4_Click reads its own caption to decide whether to insert, update or delete. On the registry
' page, C38, C39 and C40 pick a mode, and the P or S chosen in Cbo10 then loads ANAGRAFEP or
' ANAGRAFES into DataGridView5 and relabels Cmd5 or Cmd6. Four CaricaXxx helpers fill combo boxes
' with distinct column values, ProgressivoAnagrafeP puts the next ANAGRAFEP ID in L23, and
' OperazioneAnagraficaP shows the row with that ID.
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Chooses its action from Cmd4's caption: "Inserisci" inserts a CASSETTOFISCALE row,
    ''' "Aggiorna" rewrites the row whose ID is in L20, and "Elimina" deletes that row. Each branch
    ''' asks for Yes/No confirmation and returns on No. Any other caption does nothing once
    ''' validation passes.
    ''' </summary>
    Private Sub Cmd4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd4.Click


        Dim Connessione As OleDbConnection = New OleDbConnection(ConnString)
        Dim Adattatore As OleDbDataAdapter
        Dim Comando As OleDbCommand
        Dim Inserimento As String
        Dim Dataset As DataSet
        Dim risposta As String
        Dim Data1 As String
        Dim Data As Date
        Dim denominazione As String
        Dim risposta1 As String
        Dim Data2 As String
        Dim denominazioneaggiornamento As String
        Dim risposta3 As String
        Dim Eliminazione As String
        Dim aggiornamento As String
        Dim denominazioneeliminazione As String
        Dim Data3 As String

        If (L19.Text = "" Or Cbo9.Text = "" Or M5.Text = "") And Cmd4.Text = "Inserisci" Then
        End If

        ' Validation comes before every branch. L19 and Cbo9 must be non-empty and M5's mask must
        ' be complete, so a partly typed mask is rejected even though M5.Text is not empty.
        If L19.Text = "" Or Cbo9.Text = "" Or Not M5.MaskCompleted Then
            MsgBox("ERRORE- ALCUNI CAMPI NON SONO STATI INSERITI ! ", MsgBoxStyle.Exclamation, "ERRORE.........")
        Else

            If Cmd4.Text = "Inserisci" Then
                risposta = MsgBox("VUOI INSERIRE QUESTO SOGGETTO? ", MsgBoxStyle.YesNo, "INSERIMENTO SOGGETTO")
                ' A YesNo box returns only Yes or No, so the If that follows guards just the
                ' confirmed path.
                If risposta = vbNo Then Exit Sub
                If risposta = vbYes Then
                    ' AGGIORNAMENTO gets today's date as a short date string, so its text format
                    ' follows the current culture.
                    Data = Date.Now
                    Data1 = Data.ToShortDateString
                    denominazione = Me.Cbo9.Text.ToString

                    ' OLE DB binds ? placeholders by position, not by name, so the five
                    ' AddWithValue calls below must stay in the same order as the column list.
                    Inserimento = "INSERT INTO CASSETTOFISCALE(ID_SOGGETTO,DENOMINAZIONE,CODICE_FISCALE,SCADENZA,AGGIORNAMENTO) values(?,?,?,?,?);"
                    Comando = New OleDbCommand(Inserimento, Connessione)
                    Comando.Parameters.AddWithValue("?", L19.Text.ToString())
                    Comando.Parameters.AddWithValue("?", denominazione)
                    Comando.Parameters.AddWithValue("?", L21.Text.ToString())
                    Comando.Parameters.AddWithValue("?", M5.Text)
                    Comando.Parameters.AddWithValue("?", Data1)
                    Connessione.Open()

                    ' Fill runs the INSERT on the connection opened just above. The DataSet it
                    ' fills is not read afterwards.
                    Adattatore = New OleDbDataAdapter(Comando)
                    Dataset = New DataSet()
                    Adattatore.Fill(Dataset)
                    MessageBox.Show("IL SOGGETTO E' STATO INSERITO !", "INSERIMENTO", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    Connessione.Close()

                    ' After the insert the entry fields are emptied and M5 is preset to today's
                    ' date for the next entry.
                    Cbo9.Text = ""
                    L19.Text = ""
                    L21.Text = ""
                    M5.Text = Data1

                    Cbo9.Focus()
                    Exit Sub
                End If
            End If

            If Cmd4.Text = "Aggiorna" Then
                risposta1 = MsgBox("VUOI AGGIORNARE QUESTO SOGGETTO ? ", MsgBoxStyle.YesNo, "AGGIORNAMENTO")
                If risposta1 = vbNo Then Exit Sub
                If risposta1 = vbYes Then

                    Data = Date.Now
                    Data2 = Data.ToShortDateString

                    denominazioneaggiornamento = Me.Cbo9.Text.ToString
                    ' The WHERE compares ID with LIKE against L20, which DataGridView4_CellClick
                    ' filled from the hidden ID column of the chosen row. With no wildcard in the
                    ' value, LIKE acts as an equality test.
                    aggiornamento = "UPDATE CASSETTOFISCALE SET  ID_SOGGETTO=?,DENOMINAZIONE=?,CODICE_FISCALE=?,SCADENZA=?,AGGIORNAMENTO=? WHERE ID LIKE ? ;"
                    Comando = New OleDbCommand(aggiornamento, Connessione)
                    Comando.Parameters.AddWithValue("?", L19.Text)
                    Comando.Parameters.AddWithValue("?", denominazioneaggiornamento)
                    Comando.Parameters.AddWithValue("?", L21.Text)
                    Comando.Parameters.AddWithValue("?", M5.Text)
                    Comando.Parameters.AddWithValue("?", Data2)
                    ' This sixth parameter feeds the WHERE placeholder, so it has to be added
                    ' after the five SET values.
                    Comando.Parameters.AddWithValue("?", L20.Text)
                    Connessione.Open()
                    Adattatore = New OleDbDataAdapter(Comando)
                    Dataset = New DataSet()
                    Adattatore.Fill(Dataset)


                    MessageBox.Show("IL SOGGETTO E' STATO AGGIORNATO  !", "AGGIORNAMENTO SOGGETTO", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    Cbo9.Text = ""
                    L19.Text = ""
                    L21.Text = ""
                    M5.Text = Data2
                    ' Unchecking C32 runs C32_CheckedChanged if C32 was checked. That handler
                    ' hides Cbo8 and Panel4 and unbinds DataGridView4, so a new row must be loaded
                    ' again before the next update.
                    C32.Checked = False

                    Cbo9.Focus()

                    Connessione.Close()
                    Panel4.Visible = False


                    Exit Sub
                End If
            End If


            If Cmd4.Text = "Elimina" Then
                risposta3 = MsgBox("VUOI ELIMINARE QUESTO SOGGETTO ? ", MsgBoxStyle.YesNo, "ELIMINAZIONE")
                If risposta3 = vbNo Then Exit Sub
                If risposta3 = vbYes Then

                    denominazioneeliminazione = Replace(Me.Cbo1.Text.ToString, "'", "''")

                    ' Int() turns L20's text into a whole number, which is concatenated into the
                    ' statement. For example, L20 = "42" gives "... WHERE ID LIKE 42". Text that
                    ' is not numeric makes Int throw before the connection is opened.
                    Eliminazione = "DELETE * FROM CAssettofiscale  WHERE ID LIKE " & Int(L20.Text)
                    Connessione.Open()
                    Adattatore = New OleDbDataAdapter(Eliminazione, Connessione)
                    Dataset = New DataSet()
                    Adattatore.Fill(Dataset)
                    MessageBox.Show("IL SOGGETTO E' STATO ELIMINATO !", "ELIMINAZIONE SOGGETTO", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    Cbo9.Text = ""
                    L19.Text = ""
                    L21.Text = ""


                    ' Unchecking C33 runs C33_CheckedChanged if C33 was checked, which clears and
                    ' unbinds DataGridView4 the same way.
                    C33.Checked = False

                    Cbo9.Focus()

                    Connessione.Close()
                    Panel4.Visible = False
                    Connessione.Close()

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checking C32 puts the screen in update mode. It unchecks the sibling checkboxes, loads the
    ''' whole of CASSETTOFISCALE sorted by DENOMINAZIONE into DataGridView4, and sets Cmd4 to
    ''' "Aggiorna". Unchecking it hides Cbo8 and Panel4 and unbinds the grid.
    ''' </summary>
    Private Sub C32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C32.CheckedChanged
        Dim Adattatore As OleDbDataAdapter
        Dim dataset As DataSet
        Dim Connessione As OleDbConnection


        If C32.Checked Then
            C27.Checked = False
            C28.Checked = False
            C29.Checked = False
            C30.Checked = False
            C31.Checked = False
            ' C33 is unchecked before the grid is loaded. If C33 was checked, its handler clears
            ' DataGridView4 at this point, so the reload below is not wiped afterwards.
            C33.Checked = False


            Cbo8.Visible = False

            Panel4.Visible = False


            DataGridView4.Visible = True
            Connessione = New OleDbConnection(ConnString)
            Dim istruzione As String
            istruzione = "SELECT ID,ID_CASSETTO,ID_SOGGETTO,DENOMINAZIONE,CODICE_FISCALE,PARTITA_IVA,SCADENZA,AGGIORNAMENTO FROM CASSETTOFISCALE ORDER BY DENOMINAZIONE"
            Adattatore = New OleDbDataAdapter(istruzione, Connessione)
            dataset = New DataSet()
            ' Fill opens the closed connection itself and closes it again when done, so no
            ' explicit Open is needed here.
            Adattatore.Fill(dataset)

            DataGridView4.DataSource = dataset.Tables(0)


            Connessione.Close()

            DataGridView4.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            ' Columns are addressed by position in the SELECT list: 0 is ID, 1 ID_CASSETTO, 2
            ' ID_SOGGETTO and 3 DENOMINAZIONE. Reordering the query therefore changes which
            ' columns are hidden and bolded.
            DataGridView4.Columns(0).Visible = False

            DataGridView4.Columns(1).Visible = False
            DataGridView4.Columns(2).Visible = False
            DataGridView4.Columns(3).DefaultCellStyle.ForeColor = Color.Black
            DataGridView4.Columns(3).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)
            ' DataGridView4_CellClick reacts only while the caption is "Aggiorna" or "Elimina",
            ' and Cmd4_Click uses the caption to take the update branch.
            Cmd4.Text = "Aggiorna"



        End If
        If C32.Checked = False Then

            Cbo8.Visible = False
            Panel4.Visible = False

            ' CancelEdit drops any pending cell edit before the columns and the data source are
            ' removed. The next load then rebuilds the columns from the query.
            DataGridView4.CancelEdit()
            DataGridView4.Columns.Clear()
            DataGridView4.DataSource = Nothing

        End If

    End Sub

    ''' <summary>
    ''' In update or delete mode, copies the grid's current row into the edit fields and shows
    ''' Panel4. The row index comes from CurrentRow, not from e.RowIndex.
    ''' </summary>
    Private Sub DataGridView4_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellClick
        ' Any failing statement below, such as reading CurrentRow when it is Nothing, is skipped
        ' and execution continues with the next one.
        On Error Resume Next


        If Cmd4.Text = "Aggiorna" Or Cmd4.Text = "Elimina" Then


            Dim dg As Integer = DataGridView4.CurrentRow.Index()


            ' Appending "" turns a DBNull cell into an empty string. The indices follow the SELECT
            ' list: 0 is ID, 2 ID_SOGGETTO, 3 DENOMINAZIONE, 4 CODICE_FISCALE and 6 SCADENZA, so
            ' PARTITA_IVA and AGGIORNAMENTO are not copied.
            L20.Text = DataGridView4.Item(0, dg).Value & ""
            L19.Text = DataGridView4.Item(2, dg).Value & ""
            Cbo9.Text = DataGridView4.Item(3, dg).Value & ""
            L21.Text = DataGridView4.Item(4, dg).Value & ""
            M5.Text = DataGridView4.Item(6, dg).Value & ""
            Panel4.Visible = True


            M5.Focus()

            ' The grid is emptied right after the pick. Choosing another row requires reloading it
            ' by toggling C32 or C33.
            DataGridView4.CancelEdit()
            DataGridView4.Columns.Clear()
            DataGridView4.DataSource = Nothing

        End If

    End Sub

    Private Sub ReportViewer3_Load_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer3.Load

    End Sub

    ''' <summary>
    ''' Same as C32_CheckedChanged, but for delete mode: it loads the same query into DataGridView4,
    ''' unchecks C32 among the siblings, and sets Cmd4 to "Elimina".
    ''' </summary>
    Private Sub C33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C33.CheckedChanged
        Dim Adattatore As OleDbDataAdapter
        Dim dataset As DataSet
        Dim Connessione As OleDbConnection


        If C33.Checked Then
            C27.Checked = False
            C28.Checked = False
            C29.Checked = False
            C30.Checked = False
            ' If C32 was checked, unchecking it here runs its handler, which clears DataGridView4.
            ' This happens before the load below, so the fresh data survives.
            C32.Checked = False
            C31.Checked = False


            Cbo8.Visible = False


            Panel4.Visible = False


            DataGridView4.Visible = True
            Connessione = New OleDbConnection(ConnString)
            Dim istruzione As String
            istruzione = "SELECT ID,ID_CASSETTO,ID_SOGGETTO,DENOMINAZIONE,CODICE_FISCALE,PARTITA_IVA,SCADENZA,AGGIORNAMENTO FROM CASSETTOFISCALE ORDER BY DENOMINAZIONE"
            Adattatore = New OleDbDataAdapter(istruzione, Connessione)
            dataset = New DataSet()
            Adattatore.Fill(dataset)

            DataGridView4.DataSource = dataset.Tables(0)


            Connessione.Close()

            DataGridView4.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DataGridView4.Columns(0).Visible = False

            DataGridView4.Columns(1).Visible = False
            DataGridView4.Columns(2).Visible = False
            DataGridView4.Columns(3).DefaultCellStyle.ForeColor = Color.Black
            DataGridView4.Columns(3).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)
            Cmd4.Text = "Elimina"

        End If
        ' Hides Cbo8 and Panel4 and releases the grid's columns and data, the same as C32's off
        ' branch.
        If C33.Checked = False Then


            Cbo8.Visible = False
            Panel4.Visible = False

            DataGridView4.CancelEdit()
            DataGridView4.Columns.Clear()
            DataGridView4.DataSource = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Opens TabPage7 of TabControl2 with each of C34 to C40 unchecked and with DataGridView5,
    ''' Panel5 and Cbo10 hidden, so a mode has to be picked before anything loads.
    ''' </summary>
    Private Sub GestioneAnagrafeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GestioneAnagrafeToolStripMenuItem.Click
        TabControl2.Visible = True

        TabControl2.SelectedTab = TabPage7

        C36.Checked = False
        C34.Checked = False

        C35.Checked = False
        C37.Checked = False

        C38.Checked = False
        C39.Checked = False
        C40.Checked = False

        DataGridView5.Visible = False

        Panel5.Visible = False
        Cbo10.Visible = False



    End Sub

    ''' <summary>
    ''' Checking C38 selects insert mode for the registry. It unchecks the other mode boxes, shows
    ''' Cbo10 with the choices blank, P, S and A, and sets Cmd5 to "Inserisci". Unchecking it hides
    ''' the panels, Cbo10 and the grid and calls CancellaValoriCombobox and CancellaValoriTextbox.
    ''' </summary>
    Private Sub C38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C38.CheckedChanged
        If C38.Checked Then
            Panel7.Visible = False
            C36.Checked = False
            C34.Checked = False

            C35.Checked = False
            C37.Checked = False

            C39.Checked = False
            C40.Checked = False

            Cbo10.Visible = True

            Panel5.Visible = False
            Panel6.Visible = False
            DataGridView5.Visible = False


            ' Clearing the items and text before adding them keeps the list at exactly four
            ' entries however often the box is checked, and leaves no earlier choice selected.
            Cbo10.Items.Clear()
            Cbo10.Text = ""
            Cbo10.Items.Add(" ")
            Cbo10.Items.Add("P")
            Cbo10.Items.Add("S")
            Cbo10.Items.Add("A")


            Cmd5.Text = "Inserisci"

        End If

        If C38.Checked = False Then
            Panel5.Visible = False
            Panel6.Visible = False
            Panel7.Visible = False
            Cbo10.Visible = False

            DataGridView5.Visible = False

            CancellaValoriCombobox()
            CancellaValoriTextbox()
        End If
    End Sub

    ''' <summary>
    ''' Each block pairs the chosen letter with a mode checkbox: C38 for insert, C39 for update and
    ''' C40 for delete. S works on ANAGRAFES and Cmd6, P on ANAGRAFEP and Cmd5. Choosing A or the
    ''' blank entry matches none of the blocks.
    ''' </summary>
    Private Sub Cbo10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo10.SelectedIndexChanged

        If Cbo10.Text = "S" And C38.Checked = True Then
            Panel7.Visible = True
            Panel6.Visible = False
            Panel5.Visible = False


            ' For S, T14 is limited to 11 characters, the length of a company's tax code, and is
            ' emptied and focused for entry.
            T14.MaxLength = 11
            T14.Text = ""

            T14.Focus()
        End If

        ' Update mode for S: loads all of ANAGRAFES sorted by DENOMINAZIONE into DataGridView5 and
        ' sets Cmd6 to "Aggiorna". L27 records the S choice.
        If Cbo10.Text = "S" And C39.Checked = True Then
            Cbo10.Visible = True
            L27.Text = "S"
            ' Cbo24 is cleared before S and N are added, so picking S again does not duplicate the
            ' entries.
            Cbo24.Items.Clear()

            Cbo24.Items.Add("S") : Cbo24.Items.Add("N")
            DataGridView5.Visible = True
            Dim Connessione As OleDbConnection
            Connessione = New OleDbConnection(ConnString)
            Dim Adattatore As OleDbDataAdapter
            Dim Dataset As DataSet
            Dim istruzione As String
            istruzione = "SELECT ID,DENOMINAZIONE,SEDE,CITTA,PR,CAP,CODICE,PARTITA,COST,CCIAA,REA,ALBO,TIPO,RAPPRESENTANTE,CARICA,DATAN,ID_PERS,GESTITO,CANCELLATA,NOTE1,AGG FROM ANAGRAFES ORDER BY DENOMINAZIONE"
            Adattatore = New OleDbDataAdapter(istruzione, Connessione)
            Dataset = New DataSet()
            Adattatore.Fill(Dataset)
            DataGridView5.DataSource = Dataset.Tables(0)

            Connessione.Close()
            DataGridView5.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            ' The indices follow the ANAGRAFES SELECT list: 6 is CODICE, 7 PARTITA, 8 COST and 19
            ' NOTE1, which get readable headers, while 13 RAPPRESENTANTE and 14 CARICA are hidden.
            DataGridView5.Columns(0).Visible = False
            DataGridView5.Columns(6).HeaderText = "CODICE FISCALE"
            DataGridView5.Columns(7).HeaderText = "P.IVA"
            DataGridView5.Columns(8).HeaderText = "INIZIO ATT."

            DataGridView5.Columns(19).HeaderText = "NOTE"
            DataGridView5.Columns(13).Visible = False
            DataGridView5.Columns(14).Visible = False
            DataGridView5.Columns(1).DefaultCellStyle.ForeColor = Color.Black
            DataGridView5.Columns(1).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)
            Cmd6.Text = "Aggiorna"

        End If


        ' Delete mode for S: same load and column layout as the update block, but Cmd6 becomes
        ' "Elimina".
        If Cbo10.Text = "S" And C40.Checked = True Then
            Cbo10.Visible = True

            Cbo24.Items.Clear()

            Cbo24.Items.Add("S") : Cbo24.Items.Add("N")

            L27.Text = "S"
            DataGridView5.Visible = True
            Dim Connessione As OleDbConnection
            Connessione = New OleDbConnection(ConnString)
            Dim Adattatore As OleDbDataAdapter
            Dim Dataset As DataSet
            Dim istruzione As String
            istruzione = "SELECT ID,DENOMINAZIONE,SEDE,CITTA,PR,CAP,CODICE,PARTITA,COST,CCIAA,REA,ALBO,TIPO,RAPPRESENTANTE,CARICA,DATAN,ID_PERS,GESTITO,CANCELLATA,NOTE1,AGG FROM ANAGRAFES ORDER BY DENOMINAZIONE"
            Adattatore = New OleDbDataAdapter(istruzione, Connessione)
            Dataset = New DataSet()
            Adattatore.Fill(Dataset)
            DataGridView5.DataSource = Dataset.Tables(0)

            Connessione.Close()
            DataGridView5.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DataGridView5.Columns(0).Visible = False
            DataGridView5.Columns(6).HeaderText = "CODICE FISCALE"
            DataGridView5.Columns(7).HeaderText = "P.IVA"
            DataGridView5.Columns(8).HeaderText = "INIZIO ATT."


            DataGridView5.Columns(19).HeaderText = "NOTE"
            DataGridView5.Columns(13).Visible = False
            DataGridView5.Columns(14).Visible = False
            DataGridView5.Columns(1).DefaultCellStyle.ForeColor = Color.Black
            DataGridView5.Columns(1).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)
            Cmd6.Text = "Elimina"
        End If

        ' Insert mode for P: shows Panel7 with T14 emptied and focused, as in the S case but with
        ' a longer limit.
        If Cbo10.Text = "P" And C38.Checked = True Then
            Panel7.Visible = True
            Panel6.Visible = False
            Panel5.Visible = False
            Cbo10.Visible = True

            ' A person's tax code has 16 characters.
            T14.MaxLength = 16
            T14.Text = ""

            T14.Focus()
        End If

        ' Update mode for P: loads all of ANAGRAFEP sorted by surname into DataGridView5 and sets
        ' Cmd5 to "Aggiorna". L24 records the P choice.
        If Cbo10.Text = "P" And C39.Checked = True Then
            Panel5.Visible = False
            Cbo10.Visible = True
            Panel6.Visible = False
            L24.Text = "P"

            DataGridView5.Visible = True
            Dim Connessione As OleDbConnection
            Connessione = New OleDbConnection(ConnString)
            Dim Adattatore As OleDbDataAdapter
            Dim Dataset As DataSet
            Dim istruzione As String
            istruzione = "SELECT ID,COGNOME,RESIDENZA,CITTA,PR,CAP,CODICE,PARTITA,DAL,CCIAA,REA,GESTITO,NOTE1,TIPO,AGG FROM ANAGRAFEP order by cognome"
            Adattatore = New OleDbDataAdapter(istruzione, Connessione)
            Dataset = New DataSet()
            Adattatore.Fill(Dataset)
            DataGridView5.DataSource = Dataset.Tables(0)

            Connessione.Close()
            DataGridView5.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            ' The indices follow the ANAGRAFEP SELECT list: 6 CODICE, 7 PARTITA, 8 DAL and 12
            ' NOTE1 get headers, while 13 TIPO and 14 AGG are hidden. These differ from the
            ' ANAGRAFES positions above.
            DataGridView5.Columns(0).Visible = False
            DataGridView5.Columns(6).HeaderText = "CODICE FISCALE"
            DataGridView5.Columns(7).HeaderText = "P.IVA"
            DataGridView5.Columns(8).HeaderText = "INIZIO ATT."


            DataGridView5.Columns(12).HeaderText = "NOTE"
            DataGridView5.Columns(13).Visible = False
            DataGridView5.Columns(14).Visible = False
            DataGridView5.Columns(1).DefaultCellStyle.ForeColor = Color.Black
            DataGridView5.Columns(1).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)
            Cmd5.Text = "Aggiorna"

        End If


        ' Delete mode for P: same load and layout as the P update block, with Cmd5 set to
        ' "Elimina".
        If Cbo10.Text = "P" And C40.Checked = True Then
            Panel5.Visible = False
            Panel6.Visible = False
            Cbo10.Visible = True
            L24.Text = "P"
            DataGridView5.Visible = True
            Dim Connessione As OleDbConnection
            Connessione = New OleDbConnection(ConnString)
            Dim Adattatore As OleDbDataAdapter
            Dim Dataset As DataSet
            Dim istruzione As String
            istruzione = "SELECT ID,COGNOME,RESIDENZA,CITTA,PR,CAP,CODICE,PARTITA,DAL,CCIAA,REA,GESTITO,NOTE1,TIPO,AGG FROM ANAGRAFEP order by cognome"
            Adattatore = New OleDbDataAdapter(istruzione, Connessione)
            Dataset = New DataSet()
            Adattatore.Fill(Dataset)
            DataGridView5.DataSource = Dataset.Tables(0)

            Connessione.Close()
            DataGridView5.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DataGridView5.Columns(0).Visible = False
            DataGridView5.Columns(6).HeaderText = "CODICE FISCALE"
            DataGridView5.Columns(7).HeaderText = "P.IVA"
            DataGridView5.Columns(8).HeaderText = "INIZIO ATT."

            DataGridView5.Columns(12).HeaderText = "NOTE"
            DataGridView5.Columns(13).Visible = False
            DataGridView5.Columns(14).Visible = False
            DataGridView5.Columns(1).DefaultCellStyle.ForeColor = Color.Black
            DataGridView5.Columns(1).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)
            Cmd5.Text = "Elimina"
        End If

    End Sub

    ''' <summary>
    ''' Resets the person entry form. It clears L23, L24 and the text and combo boxes, focuses T6,
    ''' unchecks C34 to C40, hides Cbo10 and Panel5, and leaves DataGridView6 visible.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click


        DataGridView6.Visible = True

        L23.Text = ""
        T6.Text = ""
        T1.Text = ""
        Cbo11.Text = ""

        Cbo13.Text = ""

        Cbo14.Text = ""
        T2.Text = ""
        T3.Text = ""
        Cbo15.Text = ""
        T4.Text = ""
        Cbo16.Text = ""
        L24.Text = ""


        T6.Focus()

        C36.Checked = False
        C34.Checked = False

        C35.Checked = False
        C37.Checked = False

        C38.Checked = False
        C39.Checked = False
        C40.Checked = False
        Cbo10.Visible = False

        Panel5.Visible = False

    End Sub
    ''' <summary>
    ''' Fills Cbo11 with each distinct non-null CITTA from ANAGRAFEP in sorted order. Clearing the
    ''' list first keeps repeated calls from stacking duplicates, and an empty table leaves the list
    ''' empty.
    ''' </summary>
    Private Sub CaricaCitta()
        Cbo11.Items.Clear()
        Dim objComando As OleDbCommand
        Dim objParametro As OleDbDataReader
        Dim strSelect As String
        'conession al database

        Dim Connessione As OleDbConnection = New OleDbConnection(ConnString)

        'la query SELECT, la passiamo al'oggeto che esegue i OleDbCommand
        strSelect = "SELECT DISTINCT CITTA FROM ANAGRAFEP WHERE CITTA IS NOT NULL ORDER BY CITTA"
        objComando = New OleDbCommand(strSelect, Connessione)
        Connessione.Open()
        'Qui carichiamo i dati su oledbDATAReader
        objParametro = objComando.ExecuteReader()
        ' Read returns False after the last row, which ends the loop. The reader keeps the
        ' connection busy until it is closed below.
        Do While objParametro.Read = True

            Cbo11.Items.Add(objParametro("CITTA"))

        Loop
        'uno parametro chiuso
        objParametro.Close()
        'chiudiamo la conneesione
        Connessione.Close()
    End Sub
    ''' <summary>
    ''' Same pattern as CaricaCitta, filling Cbo13 with the distinct non-null PR values of
    ''' ANAGRAFEP.
    ''' </summary>
    Private Sub CaricaPR()
        Cbo13.Items.Clear()
        Dim objComando As OleDbCommand
        Dim objParametro As OleDbDataReader
        Dim strSelect As String
        'conession al database

        Dim Connessione As OleDbConnection = New OleDbConnection(ConnString)

        'la query SELECT, la passiamo al'oggeto che esegue i OleDbCommand
        strSelect = "SELECT DISTINCT PR FROM ANAGRAFEP WHERE PR IS NOT NULL ORDER BY PR"
        objComando = New OleDbCommand(strSelect, Connessione)
        Connessione.Open()
        'Qui carichiamo i dati su oledbDATAReader
        objParametro = objComando.ExecuteReader()
        Do While objParametro.Read = True

            Cbo13.Items.Add(objParametro("PR"))

        Loop
        'uno parametro chiuso
        objParametro.Close()
        'chiudiamo la conneesione
        Connessione.Close()
    End Sub
    ''' <summary>
    ''' Same pattern, filling Cbo14 with the distinct non-null CAP values of ANAGRAFEP.
    ''' </summary>
    Private Sub CaricaCAP()
        Cbo14.Items.Clear()
        Dim objComando As OleDbCommand
        Dim objParametro As OleDbDataReader
        Dim strSelect As String
        'conession al database

        Dim Connessione As OleDbConnection = New OleDbConnection(ConnString)

        'la query SELECT, la passiamo al'oggeto che esegue i OleDbCommand
        strSelect = "SELECT DISTINCT CAP FROM ANAGRAFEP WHERE CAP IS NOT NULL ORDER BY CAP"
        objComando = New OleDbCommand(strSelect, Connessione)
        Connessione.Open()
        'Qui carichiamo i dati su oledbDATAReader
        objParametro = objComando.ExecuteReader()
        Do While objParametro.Read = True

            Cbo14.Items.Add(objParametro("CAP"))

        Loop
        'uno parametro chiuso
        objParametro.Close()
        'chiudiamo la conneesione
        Connessione.Close()
    End Sub

    ''' <summary>
    ''' Same pattern, filling Cbo15 with the distinct non-null CCIAA values of ANAGRAFEP.
    ''' </summary>
    Private Sub CaricaCCIAA()
        Cbo15.Items.Clear()
        Dim objComando As OleDbCommand
        Dim objParametro As OleDbDataReader
        Dim strSelect As String
        'conession al database

        Dim Connessione As OleDbConnection = New OleDbConnection(ConnString)

        'la query SELECT, la passiamo al'oggeto che esegue i OleDbCommand
        strSelect = "SELECT DISTINCT CCIAA FROM ANAGRAFEP WHERE CCIAA IS NOT NULL ORDER BY CCIAA"
        objComando = New OleDbCommand(strSelect, Connessione)
        Connessione.Open()
        'Qui carichiamo i dati su oledbDATAReader
        objParametro = objComando.ExecuteReader()
        Do While objParametro.Read = True

            Cbo15.Items.Add(objParametro("CCIAA"))

        Loop
        'uno parametro chiuso
        objParametro.Close()
        'chiudiamo la conneesione
        Connessione.Close()
    End Sub

    Private Sub TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Click

    End Sub

    ''' <summary>
    ''' Checking C39 selects update mode. It unchecks the other mode boxes, hides the panels and the
    ''' grid, and refills Cbo10, so data loads only after P or S is chosen. Unchecking it clears the
    ''' form the same way C38 does.
    ''' </summary>
    Private Sub C39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C39.CheckedChanged
        If C39.Checked Then
            Panel7.Visible = False
            C36.Checked = False
            C34.Checked = False

            C35.Checked = False
            C37.Checked = False

            C38.Checked = False

            C40.Checked = False

            Cbo10.Visible = True

            Panel5.Visible = False
            Panel6.Visible = False


            Panel7.Visible = False
            DataGridView5.Visible = False
            Cbo10.Items.Clear()
            Cbo10.Text = ""
            Cbo10.Items.Add(" ")
            Cbo10.Items.Add("P")
            Cbo10.Items.Add("S")
            Cbo10.Items.Add("A")
        End If
        If C39.Checked = False Then
            Panel5.Visible = False
            Panel6.Visible = False
            Panel7.Visible = False
            Cbo10.Visible = False

            CancellaValoriCombobox()
            CancellaValoriTextbox()
            DataGridView5.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Works out the next person ID. It takes the largest ID that Isnumeric accepts, converted with
    ''' Cint so the maximum is numeric rather than textual. For IDs "9" and "10", Max gives 10 and
    ''' L23 becomes 11.
    ''' </summary>
    Private Sub ProgressivoAnagrafeP()
        Dim objParametro As OleDbDataReader
        'oggetto che conterrà la query da eseguire
        Dim ObjComando As OleDbCommand
        Dim Connessione As OleDbConnection = New OleDbConnection(ConnString)
        Connessione.Open()
        Dim strSelect As String
        strSelect = "SELECT  Max(Cint([ID])) AS  ID FROM ANAGRAFEP WHERE Isnumeric(ID)"
        ObjComando = New OleDbCommand(strSelect, Connessione)
        objParametro = ObjComando.ExecuteReader()
        ' An aggregate query without GROUP BY always returns exactly one row, so a single Read is
        ' enough.
        objParametro.Read()

        ' If no ID qualifies, Max returns Null, ToString gives "", Val("") is 0, and the first ID
        ' becomes 1.
        L23.Text = objParametro(0).ToString.Trim
        L23.Text = Val(L23.Text) + 1
        objParametro.Close()
        Connessione.Close()
    End Sub
    ''' <summary>
    ''' Shows in DataGridView6 the ANAGRAFEP row whose ID matches L23 through a LIKE with no
    ''' wildcard. L23 must already hold the ID, for example as set by ProgressivoAnagrafeP.
    ''' </summary>
    Private Sub OperazioneAnagraficaP()

        DataGridView6.Visible = True
        Dim Adattatore As OleDbDataAdapter
        'contiene i dati interroganti la' SQL
        Dim Dataset As DataSet
        Dim Connessione As OleDbConnection = New OleDbConnection(ConnString)
        Dim Istruzione As String
        Istruzione = "SELECT ID,COGNOME,RESIDENZA,CITTA,PR,CAP,CODICE,PARTITA,DAL,CCIAA,REA,GESTITO,NOTE1,TIPO,AGG FROM ANAGRAFEP WHERE ID LIKE ?"
        Dim Comando As OleDbCommand = New OleDbCommand(Istruzione, Connessione)
        Comando.Parameters.AddWithValue("?", L23.Text)

        Adattatore = New OleDbDataAdapter(Comando)
        'Al'inizio la var Datasetviene inizializzata
        Dataset = New DataSet()
        ' Dataset è riempito passandoli il risultato dell’interrogazion
        Adattatore.Fill(Dataset)


        ' Fill creates the table with its columns even when no row matches, so the column setup
        ' below still finds columns 0 and 1.
        DataGridView6.DataSource = Dataset.Tables(0)

        Connessione.Close()
        DataGridView6.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells


        ' Column 0 is the hidden ID, and column 1 is COGNOME, shown in bold black.
        DataGridView6.Columns(0).Visible = False

        DataGridView6.Columns(1).DefaultCellStyle.ForeColor = Color.Black
        DataGridView6.Columns(1).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)
    End Sub


End Class
