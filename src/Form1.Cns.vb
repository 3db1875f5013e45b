' Manages the CARTA table of an OleDb database, reached through ConnString, from a Windows form. A
' DataGridView shows either the full table or one of six query views picked with checkboxes C1 to
' C6, and an editor panel inserts, updates or deletes rows. Each query builds its own
' OleDbConnection, and checking any of C1 to C8 unchecks the others, whose handlers reload the
' full grid. The editor's mode lives in Cmd1.Text: C7 sets Inserisci and proposes the next NCARTA,
' C8 sets Aggiorna, and a later grid click copies the chosen row into the editor fields.
' Cmd1_Click reads those fields back, with L2 as the row ID, and writes them using positional
' OleDb parameters.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When Chiudi1 equals 1 the process ends at once with no prompt; otherwise a Yes/No box whose
    ''' default is the second button (No) decides, and End terminates the whole program rather than
    ''' only this form.
    ''' </summary>
    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        If Chiudi1 = 1 Then End

        Dim x2
        x2 = MsgBox("Chiudere il Programma?", vbQuestion + vbDefaultButton2 + vbYesNo, "Chiudi")
        If x2 = vbYes Then End Else Exit Sub

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click


        TabControl2.Visible = False

    End Sub
    ''' <summary>
    ''' Rebuilds LV1 from every row of Carta, one item per row holding the first four columns as
    ''' trimmed text and sub-items; clearing the list first keeps repeated calls from appending the
    ''' same rows again.
    ''' </summary>
    Sub CaricaCNS()
        LV1.Items.Clear()
        Dim myconnection As System.Data.OleDb.OleDbConnection
        Dim mycommand As System.Data.OleDb.OleDbCommand
        Dim myreader As System.Data.OleDb.OleDbDataReader

        myconnection = New OleDb.OleDbConnection(ConnString)
        myconnection = New OleDb.OleDbConnection(ConnString)
        myconnection.Open()

        Dim sql As String

        Dim lvs As Integer


        sql = "select * from Carta"

        mycommand = New OleDb.OleDbCommand(sql, myconnection)

        myreader = mycommand.ExecuteReader

        Dim lvitem As ListViewItem

        Do While myreader.Read


            lvs = LV1.Items.Count
            lvitem = New ListViewItem(myreader(0).ToString.Trim)
            lvitem.SubItems.Add(myreader(1).ToString.Trim)
            lvitem.SubItems.Add(myreader(2).ToString.Trim)
            lvitem.SubItems.Add(myreader(3).ToString.Trim)
            LV1.Items.Add(lvitem)

        Loop
        myreader.Close()
        myconnection.Close()
    End Sub

    Private Sub LV1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LV1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' DentroTabPage1 makes this run once: the first entry loads the grid and shows Cbo4, and later
    ''' entries return at once because this handler sets the flag and never clears it.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        If DentroTabPage1 Then Exit Sub
        DentroTabPage1 = True
        AggiornaDatagridview1()
        Cbo4.Visible = True
    End Sub
    ''' <summary>
    ''' Sets LV1 to a details view with two headed columns, grid lines and whole-row selection.
    ''' </summary>
    Private Sub setupListView()
        LV1.Columns.Add("ID", 100, HorizontalAlignment.Left)
        LV1.Columns.Add("Name", 200, HorizontalAlignment.Left)
        LV1.View = View.Details
        LV1.GridLines = True
        LV1.FullRowSelect = True
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    ''' <summary>
    ''' Default grid view: fills a new DataSet with every column of CARTA and binds its first table
    ''' to DataGridView1. The connection is handed to the adapter unopened, so Fill opens and closes
    ''' it itself. This layout is the one DataGridView1_CellClick expects, since it reads columns up
    ''' to index 10.
    ''' </summary>
    Private Sub AggiornaDatagridview1()
        DataGridView1.Refresh()
        Dim myadapter As OleDb.OleDbDataAdapter
        Dim myconnection As System.Data.OleDb.OleDbConnection
        Dim Myds21 As DataSet
        Dim strSql As String
        myconnection = New OleDb.OleDbConnection(ConnString)

        strSql = "SELECT * FROM CARTA  "

        myadapter = New OleDb.OleDbDataAdapter(strSql, myconnection)
        Myds21 = New DataSet
        myadapter.Fill(Myds21)
        DataGridView1.DataSource = Myds21.Tables(0)
        myconnection.Close()
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

        ' Column 0 is hidden but still readable; DataGridView1_CellClick copies it into L2, which
        ' the UPDATE and DELETE in Cmd1_Click use as the row ID.
        DataGridView1.Columns(0).Visible = False
    End Sub


    ''' <summary>
    ''' C1 to C6 act as mutually exclusive filters. Setting a box that was checked to False fires
    ''' its handler, which reloads the full grid before this query replaces it, so one click can hit
    ''' the database twice. Clearing C7 or C8 also hides Panel1 through their handlers.
    ''' </summary>
    Private Sub C1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1.CheckedChanged
        Dim myadapter As OleDb.OleDbDataAdapter
        Dim myconnection As System.Data.OleDb.OleDbConnection
        Dim Myds21 As DataSet
        Dim strSql As String


        If C1.Checked = True Then
            C2.Checked = False
            C3.Checked = False
            C4.Checked = False
            C5.Checked = False
            C6.Checked = False
            C7.Checked = False
            C8.Checked = False
            C9.Checked = False
            DataGridView1.Refresh()
            myconnection = New OleDb.OleDbConnection(ConnString)
            ' Four-column view ordered by NCARTA.
            strSql = "SELECT NCARTA,NOMINATIVO,SCADENZA,GESTITO FROM CARTA ORDER BY NCARTA "

            myadapter = New OleDb.OleDbDataAdapter(strSql, myconnection)
            Myds21 = New DataSet
            myadapter.Fill(Myds21)
            DataGridView1.DataSource = Myds21.Tables(0)
            myconnection.Close()
            DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            ' In this query column 0 is NCARTA, the sort key, so it stays visible.
            DataGridView1.Columns(0).Visible = True
        End If
        ' Unchecking returns the grid to the full CARTA view.
        If C1.Checked = False Then

            Call AggiornaDatagridview1()
        End If
    End Sub

    ''' <summary>
    ''' Same four columns ordered by NOMINATIVO; unlike C1, column 0 is hidden here.
    ''' </summary>
    Private Sub C2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2.CheckedChanged
        Dim myadapter As OleDb.OleDbDataAdapter
        Dim myconnection As System.Data.OleDb.OleDbConnection
        Dim Myds21 As DataSet
        Dim strSql As String


        If C2.Checked = True Then
            C1.Checked = False
            C3.Checked = False
            C4.Checked = False
            C5.Checked = False
            C6.Checked = False
            C7.Checked = False
            C8.Checked = False
            C9.Checked = False
            DataGridView1.Refresh()
            myconnection = New OleDb.OleDbConnection(ConnString)
            strSql = "SELECT NCARTA,NOMINATIVO,SCADENZA,GESTITO FROM CARTA ORDER BY NOMINATIVO "

            myadapter = New OleDb.OleDbDataAdapter(strSql, myconnection)
            Myds21 = New DataSet
            myadapter.Fill(Myds21)
            DataGridView1.DataSource = Myds21.Tables(0)
            myconnection.Close()
            DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            DataGridView1.Columns(0).Visible = False
        End If
        If C2.Checked = False Then

            Call AggiornaDatagridview1()
        End If
    End Sub


    ''' <summary>
    ''' Shows rows with GESTITO S whose SCADENZA, converted by CDATE, is on or before today, newest
    ''' first. Today's date enters the SQL as text from ToShortDateString, so its format follows the
    ''' machine's current culture.
    ''' </summary>
    Private Sub C3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3.CheckedChanged
        Dim myadapter As OleDb.OleDbDataAdapter
        Dim myconnection As System.Data.OleDb.OleDbConnection
        Dim Myds21 As DataSet
        Dim strSql As String
        Dim data As String
        Dim D1 As DateTime

        If C3.Checked = True Then
            C1.Checked = False
            C2.Checked = False
            C4.Checked = False
            C5.Checked = False
            C6.Checked = False
            C7.Checked = False
            C8.Checked = False
            C9.Checked = False
            DataGridView1.Refresh()
            D1 = Date.Now()
            data = D1.ToShortDateString()
            myconnection = New OleDb.OleDbConnection(ConnString)
            ' LIKE with no wildcard in the pattern matches only the exact value S.
            strSql = "SELECT NCARTA,NOMINATIVO,SCADENZA,GESTITO FROM CARTA WHERE CDATE(SCADENZA) <= '" & data & "' AND GESTITO LIKE 'S' ORDER BY SCADENZA DESC"

            myadapter = New OleDb.OleDbDataAdapter(strSql, myconnection)
            Myds21 = New DataSet
            myadapter.Fill(Myds21)
            DataGridView1.DataSource = Myds21.Tables(0)
            myconnection.Close()
            DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            DataGridView1.Columns(0).Visible = False
        End If

        If C3.Checked = False Then
            Call AggiornaDatagridview1()
        End If
    End Sub

    ''' <summary>
    ''' All rows with GESTITO S, with no date limit, ordered by SCADENZA descending.
    ''' </summary>
    Private Sub C4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C4.CheckedChanged
        Dim myadapter As OleDb.OleDbDataAdapter
        Dim myconnection As System.Data.OleDb.OleDbConnection
        Dim Myds21 As DataSet
        Dim strSql As String
        Dim data As String
        Dim D1 As DateTime

        If C4.Checked = True Then
            C1.Checked = False
            C2.Checked = False
            C3.Checked = False
            C5.Checked = False
            C6.Checked = False
            C7.Checked = False
            C8.Checked = False
            C9.Checked = False
            DataGridView1.Refresh()
            D1 = Date.Now()
            data = D1.ToShortDateString()
            myconnection = New OleDb.OleDbConnection(ConnString)
            strSql = "SELECT NCARTA,NOMINATIVO,SCADENZA,GESTITO FROM CARTA WHERE GESTITO LIKE 'S' ORDER BY SCADENZA DESC"
            myadapter = New OleDb.OleDbDataAdapter(strSql, myconnection)
            Myds21 = New DataSet
            myadapter.Fill(Myds21)
            DataGridView1.DataSource = Myds21.Tables(0)
            myconnection.Close()
            DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            DataGridView1.Columns(0).Visible = False
        End If
        If C4.Checked = False Then
            Call AggiornaDatagridview1()
        End If
    End Sub

    ''' <summary>
    ''' Same as C4, but for rows with GESTITO N.
    ''' </summary>
    Private Sub C5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C5.CheckedChanged
        Dim myadapter As OleDb.OleDbDataAdapter
        Dim myconnection As System.Data.OleDb.OleDbConnection
        Dim Myds21 As DataSet
        Dim strSql As String
        Dim data As String
        Dim D1 As DateTime

        If C5.Checked = True Then
            C1.Checked = False
            C2.Checked = False
            C3.Checked = False
            C4.Checked = False
            C6.Checked = False
            C7.Checked = False
            C8.Checked = False
            C9.Checked = False
            DataGridView1.Refresh()
            D1 = Date.Now()
            data = D1.ToShortDateString()
            myconnection = New OleDb.OleDbConnection(ConnString)
            strSql = "SELECT NCARTA,NOMINATIVO,SCADENZA,GESTITO FROM CARTA WHERE GESTITO LIKE 'N' ORDER BY SCADENZA DESC"
            myadapter = New OleDb.OleDbDataAdapter(strSql, myconnection)
            Myds21 = New DataSet
            myadapter.Fill(Myds21)
            DataGridView1.DataSource = Myds21.Tables(0)
            myconnection.Close()
            DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            DataGridView1.Columns(0).Visible = False
        End If
        If C5.Checked = False Then

            Call AggiornaDatagridview1()
        End If
    End Sub

    ''' <summary>
    ''' Returns every CARTA column for rows whose SCADENZA is before DATE(), the current date with
    ''' no time part, oldest first. Because the query selects all columns, this grid passes the
    ''' column-count test in DataGridView1_CellClick.
    ''' </summary>
    Private Sub C6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6.CheckedChanged
        Dim myadapter As OleDb.OleDbDataAdapter
        Dim myconnection As System.Data.OleDb.OleDbConnection
        Dim Myds21 As DataSet
        Dim strSql As String
        Dim data As String
        Dim D1 As DateTime

        If C6.Checked = True Then
            C1.Checked = False
            C2.Checked = False
            C3.Checked = False
            C4.Checked = False
            C5.Checked = False
            C7.Checked = False
            C8.Checked = False
            C9.Checked = False
            DataGridView1.Refresh()
            D1 = Date.Now()
            data = D1.ToShortDateString()
            myconnection = New OleDb.OleDbConnection(ConnString)
            strSql = "SELECT * FROM CARTA WHERE [SCADENZA] < DATE()  ORDER BY SCADENZA"
            myadapter = New OleDb.OleDbDataAdapter(strSql, myconnection)
            Myds21 = New DataSet
            myadapter.Fill(Myds21)
            DataGridView1.DataSource = Myds21.Tables(0)
            myconnection.Close()
            DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            DataGridView1.Columns(0).Visible = False
        End If
        If C6.Checked = False Then

            Call AggiornaDatagridview1()
        End If
    End Sub

    ''' <summary>
    ''' Switches to insert mode. It clears the other boxes, C10 included, and empties the editor
    ''' fields. It sets Cmd1.Text to Inserisci so Cmd1_Click takes its INSERT branch, reloads the
    ''' surname lists, clears the grid and proposes the next NCARTA in Cbo3 before showing Panel1.
    ''' </summary>
    Private Sub C7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7.CheckedChanged
        If C7.Checked = True Then
            Cbo4.Visible = False
            C1.Checked = False : C2.Checked = False : C3.Checked = False : C4.Checked = False : C5.Checked = False : C6.Checked = False

            C8.Checked = False : C9.Checked = False : C10.Checked = False
            L1.Text = "" : L2.Text = "" : Cbo1.Text = "" : Cbo2.Text = "" : M1.Text = "" : Cbo3.Text = ""
            Cmd1.Text = "Inserisci"

            Call CaricaSoggetto()

            ' Emptying the grid while the editor is open leaves it with no columns, so a stray
            ' cell click returns at once instead of loading another row into the fields.
            Call ResetDataGridView()
            Call Progressivo()

            Panel1.Visible = True
            ' Cbo2 offers only S and N, the two GESTITO values that C4 and C5 filter on.
            Cbo2.Items.Clear()
            Cbo2.Items.Add("S")
            Cbo2.Items.Add("N")

            Cbo1.Focus()
        End If
        ' Unchecking hides the editor and restores the full grid.
        If C7.Checked = False Then
            Panel1.Visible = False
            Call AggiornaDatagridview1()
        End If
    End Sub
    ''' <summary>
    ''' CancelEdit drops any pending cell edit before the columns are removed and the grid is
    ''' unbound. Afterwards Columns.Count is 0, which makes DataGridView1_CellClick exit
    ''' immediately.
    ''' </summary>
    Private Sub ResetDataGridView()
        DataGridView1.CancelEdit()
        DataGridView1.Columns.Clear()
        DataGridView1.DataSource = Nothing
    End Sub


    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Unchecking C7 and C8 fires their handlers, which hide Panel1 and reload the grid. Panel1 is
    ''' also hidden directly for the case where neither box was checked.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        C7.Checked = False : C8.Checked = False : Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Fills Cbo1, Cbo7, Cbo9 and Cbo25 with the same sorted COGNOME list from ANAGRAFEP. Each
    ''' combo is cleared first because this runs on every C7 check and every grid click.
    ''' </summary>
    Private Sub CaricaSoggetto()
        Cbo1.Items.Clear()
        Cbo7.Items.Clear()
        Cbo9.Items.Clear()
        Cbo25.Items.Clear()
        Dim CMD21 As System.Data.OleDb.OleDbCommand
        Dim CNN2 As System.Data.OleDb.OleDbConnection
        Dim DR21 As System.Data.OleDb.OleDbDataReader
        Dim strSql1 As String
        CNN2 = New OleDb.OleDbConnection(ConnString)
        strSql1 = "SELECT COGNOME FROM ANAGRAFEP ORDER BY COGNOME"
        CMD21 = New OleDb.OleDbCommand(strSql1, CNN2)
        CNN2.Open()
        DR21 = CMD21.ExecuteReader
        Do While DR21.Read
            Cbo1.Items.Add(DR21.Item("COGNOME"))
            Cbo7.Items.Add(DR21.Item("COGNOME"))
            Cbo9.Items.Add(DR21.Item("COGNOME"))
            Cbo25.Items.Add(DR21.Item("COGNOME"))

        Loop
        DR21.Close()
        CNN2.Close()

    End Sub
    ''' <summary>
    ''' Looks up the ANAGRAFEP row whose COGNOME matches Cbo1.Text and writes its ID (column 0) to
    ''' L1, which Cmd1_Click stores as ID_SOGGETTO. The text is bound as a positional OLE DB
    ''' parameter. With no wildcard, LIKE compares the whole surname, and when several rows match
    ''' only the first one read is used.
    ''' </summary>
    Private Sub RicercaSOGGETTO()
        Dim CMD2 As OleDb.OleDbCommand
        Dim CNN2 As OleDb.OleDbConnection
        Dim DR2 As OleDb.OleDbDataReader
        Dim strSql2 As String

        ' Clearing L1 first means a lookup that fails leaves it empty, and the required-field
        ' check in Cmd1_Click then rejects the save.
        L1.Text = ""
        CNN2 = New OleDb.OleDbConnection(ConnString)
        CNN2.Open()
        strSql2 = "SELECT ID , COGNOME FROM ANAGRAFEP WHERE COGNOME LIKE ?"

        CMD2 = New OleDb.OleDbCommand(strSql2, CNN2)
        CMD2.Parameters.AddWithValue("?", Cbo1.Text)
        DR2 = CMD2.ExecuteReader
        DR2.Read()
        L1.Text = DR2(0).ToString.Trim

        DR2.Close()
        CNN2.Close()
    End Sub
    ''' <summary>
    ''' An empty Cbo1.Text skips the lookup and leaves L1 as it was.
    ''' </summary>
    Private Sub Cbo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo1.SelectedIndexChanged

        If (Cbo1.Text <> "") Then

            Call RicercaSOGGETTO()
        End If

    End Sub
    ''' <summary>
    ''' Proposes the next card number as the highest NCARTA that IsNumeric accepts, converted with
    ''' CInt, plus one. Example: NCARTA values 7, 12 and A3 give MAX 12, so Cbo3 shows 13. When no
    ''' numeric NCARTA exists, MAX is Null, ToString yields an empty string, Val returns 0 and Cbo3
    ''' shows 1.
    ''' </summary>
    Private Sub Progressivo()

        Cbo3.Text = ""

        Dim CMD24 As System.Data.OleDb.OleDbCommand
        Dim CNN24 As System.Data.OleDb.OleDbConnection
        Dim DR24 As System.Data.OleDb.OleDbDataReader
        Dim strSql4 As String
        CNN24 = New OleDb.OleDbConnection(ConnString)
        CNN24.Open()
        strSql4 = "SELECT  Max(Cint([NCARTA])) AS  NCARTA FROM CARTA WHERE Isnumeric(NCARTA)"


        CMD24 = New OleDb.OleDbCommand(strSql4, CNN24)
        DR24 = CMD24.ExecuteReader
        DR24.Read()
        Cbo3.Text = DR24(0).ToString.Trim
        ' Val reads the leading number from the text, and assigning the sum to Text converts it
        ' back to a string.
        Cbo3.Text = Val(Cbo3.Text) + 1

        DR24.Close()
        CNN24.Close()
    End Sub


    ''' <summary>
    ''' When C10 is checked, replaces Cbo3's drop-down list with every N from PROGRCARTA in
    ''' ascending order; this is the same query the C10 handler runs.
    ''' </summary>
    Private Sub RecuperaProgressivo()
        If C10.Checked = True Then

            Cbo3.Items.Clear()

            Dim CMD4 As System.Data.OleDb.OleDbCommand
            Dim CNN4 As System.Data.OleDb.OleDbConnection
            Dim DR4 As System.Data.OleDb.OleDbDataReader
            Dim strSql1 As String


            CNN4 = New OleDb.OleDbConnection(ConnString)
            strSql1 = "SELECT N FROM PROGRCARTA ORDER BY N"
            CMD4 = New OleDb.OleDbCommand(strSql1, CNN4)
            CNN4.Open()
            DR4 = CMD4.ExecuteReader
            Do While DR4.Read
                Cbo3.Items.Add(DR4.Item("N"))

            Loop
            DR4.Close()
            CNN4.Close()
        End If
    End Sub
    ''' <summary>
    ''' Checked: Cbo3 lists the N values stored in PROGRCARTA to choose from. Unchecked: the list is
    ''' emptied and Progressivo puts the MAX plus one number back into Cbo3.
    ''' </summary>
    Private Sub C10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C10.CheckedChanged
        If C10.Checked = True Then

            Cbo3.Items.Clear()

            Dim CMD4 As System.Data.OleDb.OleDbCommand
            Dim CNN4 As System.Data.OleDb.OleDbConnection
            Dim DR4 As System.Data.OleDb.OleDbDataReader
            Dim strSql1 As String


            CNN4 = New OleDb.OleDbConnection(ConnString)
            strSql1 = "SELECT N FROM PROGRCARTA ORDER BY N"
            CMD4 = New OleDb.OleDbCommand(strSql1, CNN4)
            CNN4.Open()
            DR4 = CMD4.ExecuteReader
            Do While DR4.Read
                Cbo3.Items.Add(DR4.Item("N"))

            Loop
            DR4.Close()
            CNN4.Close()
        End If
        If C10.Checked = False Then
            Cbo3.Items.Clear()
            Call Progressivo()
        End If
    End Sub

    ''' <summary>
    ''' One button handles three actions chosen by Cmd1.Text. Each branch asks for confirmation,
    ''' then runs its statement as the adapter's SelectCommand, and Fill into a throwaway DataSet is
    ''' what executes it. It then hides Panel1, unchecks the mode box, reloads the grid and finally
    ''' calls EliminaProgCarta or InserisciProgrEliminato.
    ''' </summary>
    Private Sub Cmd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd1.Click

        Dim con As OleDb.OleDbConnection = New OleDb.OleDbConnection(ConnString)
        Dim adp As OleDb.OleDbDataAdapter
        Dim ds21 As DataSet
        Dim strSQL, risp, U As String


        ' The duplicate check runs before validation. If CARTA already holds this ID_SOGGETTO,
        ' ErroreDuplicazioneCarta clears L1 and Cbo1, so the empty-field test just below stops the
        ' insert.
        If L1.Text <> "" And Cmd1.Text = "Inserisci" Then Call ErroreDuplicazioneCarta()


        ' Stops on any empty value among those bound below, or when M1's mask is not complete.
        If L1.Text = "" Or Cbo1.Text = "" Or Cbo2.Text = "" Or Not M1.MaskCompleted Or Cbo3.Text = "" Then


            MsgBox("ERRORE- ALCUNI CAMPI NON SONO STATI INSERITI ! ", MsgBoxStyle.Exclamation, "ERRORE.........")

            Exit Sub
        End If

        If Cmd1.Text = "Inserisci" Then
            risp = MsgBox("VUOI INSERIRE QUESTA CARTA CNS ? ", MsgBoxStyle.YesNo, "INSERIMENTO CARTA CNS")
            If risp = MsgBoxResult.No Then Exit Sub
            If risp = MsgBoxResult.Yes Then

                ' OLE DB parameters are positional, so the five AddWithValue calls must stay in
                ' the column order of this statement. SCADENZA receives M1's text as entered.
                strSQL = "INSERT INTO CARTA(NCARTA,NOMINATIVO,SCADENZA,GESTITO,ID_SOGGETTO) values(?,?,?,?,?);"

                con.Open()
                adp = New OleDb.OleDbDataAdapter(strSQL, con)
                adp.SelectCommand.Parameters.AddWithValue("?", Cbo3.Text.ToString)
                adp.SelectCommand.Parameters.AddWithValue("?", Cbo1.Text.ToString)
                adp.SelectCommand.Parameters.AddWithValue("?", M1.Text.ToString)
                adp.SelectCommand.Parameters.AddWithValue("?", Cbo2.Text.ToString)
                adp.SelectCommand.Parameters.AddWithValue("?", L1.Text)
                ds21 = New DataSet
                adp.Fill(ds21)

                Call MessageBox.Show("LA CNS E' STATA INSERITA !", "Inserimento  CNS", MessageBoxButtons.OK, MessageBoxIcon.Question)

                Panel1.Visible = False

                ' Unchecking C7 already hides the panel and reloads the grid through its handler;
                ' the explicit AggiornaDatagridview1 reloads once more.
                C7.Checked = False
                Call AggiornaDatagridview1()
                con.Close()
                Call EliminaProgCarta()
            End If
        End If
        If Cmd1.Text = "Aggiorna" Then

            U = MsgBox("VUOI AGGIORNARE QUESTA CARTA CNS ? ", MsgBoxStyle.YesNo, "AGGIORNAMENTO CARTA CNS")
            If U = MsgBoxResult.No Then Exit Sub
            If U = MsgBoxResult.Yes Then

                ' Updates the row whose ID is L2, the hidden column 0 copied in by
                ' DataGridView1_CellClick. The sixth parameter, the ID, goes last to match the
                ' WHERE clause, and Int needs L2 to hold numeric text.
                strSQL = "UPDATE CARTA SET NCARTA = ?, NOMINATIVO = ?, SCADENZA = ?, GESTITO = ?, ID_SOGGETTO = ? WHERE ID = ?;"
                con.Open()
                adp = New OleDb.OleDbDataAdapter(strSQL, con)
                adp.SelectCommand.Parameters.AddWithValue("?", Cbo3.Text.ToString)
                adp.SelectCommand.Parameters.AddWithValue("?", Cbo1.Text.ToString)
                adp.SelectCommand.Parameters.AddWithValue("?", M1.Text.ToString)
                adp.SelectCommand.Parameters.AddWithValue("?", Cbo2.Text.ToString)
                adp.SelectCommand.Parameters.AddWithValue("?", L1.Text)
                adp.SelectCommand.Parameters.AddWithValue("?", Int(L2.Text))
                ds21 = New DataSet
                adp.Fill(ds21)

                Call MessageBox.Show("LA CNS E' STATA INSERITA !", "Inserimento  CNS", MessageBoxButtons.OK, MessageBoxIcon.Question)

                Panel1.Visible = False
                ' Unchecking C8 empties Cbo4's list, hides the panel and reloads the grid in its
                ' own handler.
                C8.Checked = False



                Cbo4.Text = ""

                Call AggiornaDatagridview1()
                con.Close()
                Call EliminaProgCarta()

            End If
        End If
        ' Deletes the row whose ID equals Int(L2.Text). The number is concatenated into the
        ' statement, and LIKE with no wildcard matches only that ID. After the reload,
        ' InserisciProgrEliminato runs.
        If Cmd1.Text = "Elimina" Then
            U = MsgBox("VUOI ELIMINARE QUESTA CARTA CNS ? ", MsgBoxStyle.YesNo, "ELIMINAZIONE CARTA CNS")
            If U = MsgBoxResult.No Then Exit Sub
            If U = MsgBoxResult.Yes Then

                strSQL = "DELETE * FROM CARTA  WHERE ID LIKE " & Int(L2.Text)
                con.Open()
                adp = New OleDb.OleDbDataAdapter(strSQL, con)
                ds21 = New DataSet
                adp.Fill(ds21)

                Call MessageBox.Show("LA CNS E' STATA ELIMINATA !", "Inserimento  CNS", MessageBoxButtons.OK, MessageBoxIcon.Question)


                Panel1.Visible = False
                C9.Checked = False

                Cbo4.Text = ""

                Call AggiornaDatagridview1()
                con.Close()
                Call InserisciProgrEliminato()
            Else
            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' On leaving M1, text that DateTime.TryParse rejects under the current culture brings up a
    ''' warning, empties the field and returns focus to M1.
    ''' </summary>
    Private Sub M1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M1.LostFocus
        'VALIDAZIONE DATA DI INIZIO 
        Dim TEST1 As DateTime
        Dim TEST2 As Boolean
        TEST2 = DateTime.TryParse(M1.Text, TEST1)

        If TEST2 = False Then
            MessageBox.Show("ATTENZIONE! DATA ERRATA !")
            M1.Text = ""
            M1.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Same date check for M2, with the same reset and refocus.
    ''' </summary>
    Private Sub M2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2.LostFocus
        'VALIDAZIONE DATA DI INIZIO 
        Dim TEST1 As DateTime
        Dim TEST2 As Boolean
        TEST2 = DateTime.TryParse(M2.Text, TEST1)

        If TEST2 = False Then
            MessageBox.Show("ATTENZIONE! DATA ERRATA !")
            M2.Text = ""
            M2.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Checks whether any CARTA row already has ID_SOGGETTO equal to Int(L1.Text). On the first row
    ''' read it warns, clears L1 and Cbo1, closes the reader and the connection and returns, so the
    ''' loop body runs at most once. With no match, nothing changes.
    ''' </summary>
    Private Sub ErroreDuplicazioneCarta()
        Dim CMD5 As System.Data.OleDb.OleDbCommand
        Dim CNN5 As System.Data.OleDb.OleDbConnection
        Dim DR5 As System.Data.OleDb.OleDbDataReader
        Dim strSql5 As String

        CNN5 = New OleDb.OleDbConnection(ConnString)
        strSql5 = "SELECT ID_SOGGETTO FROM CARTA  WHERE ID_SOGGETTO LIKE '" & Int(L1.Text) & "' "
        CMD5 = New OleDb.OleDbCommand(strSql5, CNN5)
        CNN5.Open()
        DR5 = CMD5.ExecuteReader

        Do While DR5.Read
            Call MessageBox.Show("IL SOGGETTO E' GIA' PRESENTE  !", "DUPLICAZIONE", MessageBoxButtons.OK, MessageBoxIcon.Question)
            L1.Text = ""
            Cbo1.Text = ""
            DR5.Close()
            CNN5.Close()
            Exit Sub
        Loop
        DR5.Close()
        CNN5.Close()

    End Sub
    ''' <summary>
    ''' Same check against table CANCELLA using L10; on a match it clears L10 and Cbo5.
    ''' </summary>
    Private Sub ErroreDuplicazioneCancellazione()
        Dim CMD5 As System.Data.OleDb.OleDbCommand
        Dim CNN5 As System.Data.OleDb.OleDbConnection
        Dim DR5 As System.Data.OleDb.OleDbDataReader
        Dim strSql5 As String

        CNN5 = New OleDb.OleDbConnection(ConnString)
        strSql5 = "SELECT ID_SOGGETTO FROM CANCELLA  WHERE ID_SOGGETTO LIKE '" & Int(L10.Text) & "' "
        CMD5 = New OleDb.OleDbCommand(strSql5, CNN5)
        CNN5.Open()
        DR5 = CMD5.ExecuteReader

        Do While DR5.Read
            Call MessageBox.Show("IL SOGGETTO E' GIA' PRESENTE  !", "DUPLICAZIONE", MessageBoxButtons.OK, MessageBoxIcon.Question)
            L10.Text = ""
            Cbo5.Text = ""
            DR5.Close()
            CNN5.Close()
            Exit Sub
        Loop
        DR5.Close()
        CNN5.Close()

    End Sub
    ''' <summary>
    ''' Switches to update mode. It clears the other boxes, shows Cbo4 with the text Seleziona and
    ''' fills it through CaricaSoggettoDataGrid. It empties the editor fields and sets Cmd1.Text to
    ''' Aggiorna. Panel1 is not shown here; DataGridView1_CellClick shows it once a row is clicked.
    ''' </summary>
    Private Sub C8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C8.CheckedChanged
        If C8.Checked = True Then
            C1.Checked = False : C2.Checked = False : C3.Checked = False : C4.Checked = False : C5.Checked = False : C6.Checked = False
            C7.Checked = False : C9.Checked = False : C10.Checked = False

            Cbo4.Visible = True
            Cbo4.Text = "Seleziona"


            Call CaricaSoggettoDataGrid()
            L1.Text = "" : L2.Text = "" : Cbo1.Text = "" : Cbo2.Text = "" : M1.Text = "" : Cbo3.Text = ""
            Cmd1.Text = "Aggiorna"

        End If
        ' Unchecking empties Cbo4's list, hides the editor and reloads the full grid.
        If C8.Checked = False Then
            Cbo4.Items.Clear()
            Panel1.Visible = False


            Call AggiornaDatagridview1()
        End If
    End Sub
    ''' <summary>
    ''' Loads the clicked row into the editor when Cmd1.Text is Aggiorna or Elimina. Fixed positions
    ''' are read: 0 into L2, 1 into Cbo3, 2 into Cbo1, 4 into M1, 9 into Cbo2 and 10 into L1.
    ''' Cmd1_Click writes these back as the ID key, NCARTA, NOMINATIVO, SCADENZA, GESTITO and
    ''' ID_SOGGETTO, so the indexes depend on CARTA's column order under SELECT *. With On Error
    ''' Resume Next, a failing step is skipped and the field it would have set stays cleared.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        On Error Resume Next
        ' The filters' four-column grids lack the columns read below, so a click on them is ignored.
        If DataGridView1.Columns.Count <= 10 Then Exit Sub
        If Cmd1.Text = "Aggiorna" Or Cmd1.Text = "Elimina" Then


            ' The surname lists and the MAX plus one proposal are rebuilt before the fields are
            ' filled, so the row's own number then overwrites that proposal in Cbo3.
            Call CaricaSoggetto()

            Call Progressivo()
            Cbo2.Items.Clear()
            Cbo2.Items.Add("S")
            Cbo2.Items.Add("N")
            Dim A As Integer
            A = DataGridView1.CurrentRow.Index
            L1.Text = "" : L2.Text = "" : Cbo1.Text = "" : Cbo2.Text = "" : M1.Text = "" : Cbo3.Text = ""
            L2.Text = DataGridView1.Item(0, A).Value
            Cbo3.Text = DataGridView1.Item(1, A).Value
            Cbo1.Text = DataGridView1.Item(2, A).Value
            M1.Text = DataGridView1.Item(4, A).Value
            Cbo2.Text = DataGridView1.Item(9, A).Value
            L1.Text = DataGridView1.Item(10, A).Value


            Panel1.Visible = True
            Cbo1.Focus()

            ' The grid is emptied after reading, which leaves the row values only in the editor.
            ' Further clicks exit on the column count until the grid is reloaded.
            Call ResetDataGridView()


        End If
    End Sub

    End Class
