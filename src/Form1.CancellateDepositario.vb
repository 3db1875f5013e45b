' Inserts, updates and deletes rows of the CANCELLA table from the fields around Panel2, and lists
' and edits DEPOSITARIO rows in DataGridView3 around Panel3. Check boxes act as mode switches:
' checking one unchecks the others in its group, which fires the handlers of any that were
' checked, and each mode writes a verb ("Inserisci", "Aggiorna", "Elimina") into Cmd2 or Cmd3. The
' grid click handlers and Cmd2_Click read that verb to decide whether to copy a row into the
' fields and which SQL statement to run. Every database call opens its own OleDbConnection from
' ConnString, and statements that change data are run through OleDbDataAdapter.Fill.
Imports System.Data.OleDb
Imports System.Data
Imports System.Net.Mail
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the action named by Cmd2's caption on the CANCELLA table after a Yes/No confirmation.
    ''' The caption is set to "Aggiorna" by C18_CheckedChanged and to "Elimina" by
    ''' C19_CheckedChanged, and any other caption ends the handler without touching the database.
    ''' Each branch clears the fields once the statement has run.
    ''' </summary>
    Private Sub Cmd2_Click(sender As System.Object, e As System.EventArgs) Handles Cmd2.Click
        Dim Conn As New OleDbConnection(ConnString)
        Dim adoCommand As OleDbDataAdapter
        Dim myAds As DataSet
        Dim mysql As String
        Dim rispostacancellazione As String
        Dim rispostainserimento As String
        Dim data As String
        Dim RispostaAggiornamento As String

        ' In insert mode a filled L10 triggers ErroreDuplicazioneCancellazione; when that call
        ' returns, the handler goes on to the required-field check below.
        If L10.Text <> "" And Cmd2.Text = "Inserisci" Then
            ErroreDuplicazioneCancellazione()
        End If
        ' Required-field check for every mode: an empty L10 or Cbo5, or an M2 mask that is not
        ' fully typed, shows the error and jumps to label 1, which is the end of the sub.
        If L10.Text = "" Or Cbo5.Text = "" Or Not M2.MaskCompleted Then
            MsgBox("ERRORE- ALCUNI CAMPI NON SONO STATI INSERITI ! ", MsgBoxStyle.Exclamation, "ERRORE.........")
            GoTo 1
        End If


        If Cmd2.Text = "Inserisci" Then
            rispostainserimento = MsgBox("VUOI INSERIRE QUESTO SOGGETTO? ", MsgBoxStyle.YesNo, "INSERIMENTO SOGGETTO")
            If rispostainserimento = vbNo Then
                Exit Sub
            End If

            If rispostainserimento = vbYes Then
                Dim outString As String
                outString = Me.Cbo5.Text.ToString

                ' OleDb binds ? placeholders by position, not by the names passed to AddWithValue,
                ' so the five parameters below must stay in the column order of this list.
                mysql = "INSERT INTO CANCELLA(ID_SOGGETTO,DENOMINAZIONE,CODICE_FISCALE,PARTITA_IVA,DATA) values(?,?,?,?,?);"

                Conn.Open()
                adoCommand = New OleDbDataAdapter(mysql, Conn)
                adoCommand.SelectCommand.Parameters.AddWithValue("@ID_SOGGETTO", Me.L10.Text.ToString)
                adoCommand.SelectCommand.Parameters.AddWithValue("@DENOMINAZIONE", outString)
                adoCommand.SelectCommand.Parameters.AddWithValue("@CODICE_FISCALE", Me.L12.Text.ToString)
                adoCommand.SelectCommand.Parameters.AddWithValue("@PARTITA_IVA", Me.L13.Text.ToString)
                adoCommand.SelectCommand.Parameters.AddWithValue("@DATA", Me.M2.Text)
                myAds = New DataSet
                ' Fill runs the INSERT through the adapter's SelectCommand; no rows come back, so
                ' myAds stays empty and serves only the call.
                adoCommand.Fill(myAds)
                MessageBox.Show("IL SOGGETTO E' STATO INSERITO !", "Inserimento  CNS", MessageBoxButtons.OK, MessageBoxIcon.Question)
                Conn.Close()
                Cbo5.Text = "Seleziona"
                L11.Text = ""
                L10.Text = ""
                L12.Text = ""
                L13.Text = ""
                M2.Text = ""
                Cbo5.Focus()
                ' After the reset, M2 gets today's date in the current culture's short format,
                ' ready for the next entry.
                data = Date.Now.ToShortDateString
                M2.Text = data

                Exit Sub
            End If
        End If
        If Cmd2.Text = "Aggiorna" Then

            RispostaAggiornamento = MsgBox("VUOI AGGIORNARE QUESTO SOGGETTO ? ", MsgBoxStyle.YesNo, "AGGIORNAMENTO SOGGETTO")
            If RispostaAggiornamento = vbNo Then
                Exit Sub
            End If

            If RispostaAggiornamento = vbYes Then

                Dim outString As String
                outString = Me.Cbo5.Text.ToString
                ' Seven placeholders, bound in this order: ID, ID_SOGGETTO, DENOMINAZIONE,
                ' CODICE_FISCALE, PARTITA_IVA, DATA, then L11 again for the WHERE. L11 therefore
                ' both selects the row and is written back into ID; for L11 = "12" the row with ID
                ' 12 keeps ID 12.
                mysql = "Update CANCELLA SET ID=?, ID_SOGGETTO=?,DENOMINAZIONE=?,CODICE_FISCALE=?,PARTITA_IVA=?,DATA=? WHERE ID LIKE ? ;"

                Conn.Open()
                adoCommand = New OleDbDataAdapter(mysql, Conn)
                adoCommand.SelectCommand.Parameters.AddWithValue("@ID", Me.L11.Text)
                adoCommand.SelectCommand.Parameters.AddWithValue("@ID_SOGGETTO", Me.L10.Text)
                adoCommand.SelectCommand.Parameters.AddWithValue("@DENOMINAZIONE", outString)
                adoCommand.SelectCommand.Parameters.AddWithValue("@CODICE_FISCALE", Me.L12.Text)
                adoCommand.SelectCommand.Parameters.AddWithValue("@PARTITA_IVA", Me.L13.Text.ToString)
                adoCommand.SelectCommand.Parameters.AddWithValue("@DATA", Me.M2.Text)
                adoCommand.SelectCommand.Parameters.AddWithValue("@WHERE_ID", Me.L11.Text)
                myAds = New DataSet
                adoCommand.Fill(myAds)
                MessageBox.Show("IL SOGGETTO E' STATO AGGIORNATO  !", "AGGIORNAMENTO SOGGETTO", MessageBoxButtons.OK, MessageBoxIcon.Question)
                ' Unchecking C18 fires C18_CheckedChanged, which hides Panel2 and calls
                ' AggiornaSocieta before the fields below are cleared.
                C18.Checked = False
                Cbo5.Text = ""
                L11.Text = ""
                L10.Text = ""
                L12.Text = ""
                L13.Text = ""
                M2.Text = ""
                ' With the caption and L10 empty, a further click stops at the required-field
                ' check until a mode check box sets the caption again.
                Cmd2.Text = ""
                Panel2.Visible = False
                Call AggiornaSocieta()
                Conn.Close()
                Exit Sub
            End If
        End If
        If Cmd2.Text = "Elimina" Then

            rispostacancellazione = MsgBox("VUOI ELIMINARE QUESTO SOGGETTO ? ", MsgBoxStyle.YesNo, "ELIMINAZIONE SOGGETTO")
            If rispostacancellazione = vbNo Then
                Exit Sub
            End If
            If rispostacancellazione = vbYes Then


                Dim outString As String
                outString = Replace(Me.Cbo1.Text.ToString, "'", "''")

                ' Int converts L11's text to a number and drops any fraction, so "12" builds
                ' "DELETE * FROM CANCELLA WHERE ID LIKE 12"; empty or non-numeric text makes Int
                ' raise a conversion error before the connection opens.
                mysql = "DELETE * FROM CANCELLA  WHERE ID LIKE " & Int(L11.Text)

                Conn.Open()
                adoCommand = New OleDbDataAdapter(mysql, Conn)
                myAds = New DataSet
                adoCommand.Fill(myAds)
                MessageBox.Show("IL SOGGETTO E' STATO ELIMINATO !", "ELIMINAZIONE SOGGETTO", MessageBoxButtons.OK, MessageBoxIcon.Question)
                ' Unchecking C19 fires C19_CheckedChanged, which also hides Panel2 and calls
                ' AggiornaSocieta.
                C19.Checked = False
                Cmd2.Text = ""
                Cbo5.Text = ""
                L11.Text = ""
                L10.Text = ""
                L12.Text = ""
                L13.Text = ""
                M2.Text = ""

                Panel2.Visible = False
                Call AggiornaSocieta()
                Conn.Close()


            Else
                Exit Sub
            End If


        Else
            ' Reached when the caption is none of the three verbs, since the insert and update
            ' branches leave the sub themselves.
            Exit Sub
        End If

1:
    End Sub

    ''' <summary>
    ''' Switches the CANCELLA screen into update mode. Unchecking C16, C17 and C19 fires the
    ''' handlers of those that were checked, so only one mode stays active; the fields are emptied
    ''' and M2 gets today's date until a grid click refills them.
    ''' </summary>
    Private Sub C18_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles C18.CheckedChanged
        If C18.Checked = True Then
            C16.Checked = False
            C17.Checked = False
            C19.Checked = False
            Call CaricaSoggettoSocieta()

            L11.Text = ""
            L10.Text = ""
            L12.Text = ""
            L13.Text = ""
            M2.Text = ""

            Dim data As String

            data = Date.Now.ToShortDateString
            M2.Text = data

            ' The caption is the mode flag read by DataGridView2_CellClick and Cmd2_Click.
            Cmd2.Text = "Aggiorna"


        End If


        ' Leaving update mode hides the edit panel and calls AggiornaSocieta; this branch also
        ' runs when Cmd2_Click unchecks C18 after a successful update.
        If C18.Checked = False Then
            Panel2.Visible = False
            Call AggiornaSocieta()
        End If
    End Sub

    ''' <summary>
    ''' Works like C18_CheckedChanged but for delete mode: it unchecks C16, C17 and C18 and sets the
    ''' caption to "Elimina".
    ''' </summary>
    Private Sub C19_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles C19.CheckedChanged
        If C19.Checked = True Then
            C16.Checked = False
            C17.Checked = False
            C18.Checked = False
            Call CaricaSoggettoSocieta()

            L11.Text = ""
            L10.Text = ""
            L12.Text = ""
            L13.Text = ""
            M2.Text = ""

            Dim data As String

            data = Date.Now.ToShortDateString
            M2.Text = data

            Cmd2.Text = "Elimina"


        End If


        If C19.Checked = False Then
            Panel2.Visible = False
            Call AggiornaSocieta()
        End If
    End Sub

    Private Sub DataGridView2_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' Any failing step is skipped and the next one runs. If CurrentRow is Nothing the controls
        ' keep their previous contents; an empty cell gives an empty control.
        On Error Resume Next
        ' Clicks load a row only in update or delete mode; in insert mode the grid is left as it
        ' is.
        If Cmd2.Text = "Aggiorna" Or Cmd2.Text = "Elimina" Then

            Dim rowindex As Integer

            rowindex = DataGridView2.CurrentRow.Index


            ' Cells 0 to 5 go into L11, L10, Cbo5, L12, L13 and M2, the same fields Cmd2_Click
            ' binds to ID, ID_SOGGETTO, DENOMINAZIONE, CODICE_FISCALE, PARTITA_IVA and DATA.
            L11.Text = DataGridView2.Item(0, rowindex).Value & ""
            L10.Text = DataGridView2.Item(1, rowindex).Value & ""
            Cbo5.Text = DataGridView2.Item(2, rowindex).Value & ""
            L12.Text = DataGridView2.Item(3, rowindex).Value & ""
            L13.Text = DataGridView2.Item(4, rowindex).Value & ""
            M2.Text = DataGridView2.Item(5, rowindex).Value & ""
            ' The grid is then emptied and Panel2 shown, so only the copied row is edited.
            DataGridView2.CancelEdit()
            DataGridView2.Columns.Clear()
            DataGridView2.DataSource = Nothing
            Panel2.Visible = True
            Cbo5.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The list from ElencoCancellate is rebuilt every time the tab gains focus.
    ''' </summary>
    Private Sub TabPage4_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage4.Enter
        Call ElencoCancellate()
    End Sub

    ''' <summary>
    ''' Lists all DEPOSITARIO rows by SOGGETTO and marks in yellow the rows whose eighth cell holds
    ''' "N"; unchecking empties the grid. Checking any of C20, C21, C24, C25 or C26 unchecks the
    ''' rest of C20 to C26.
    ''' </summary>
    Private Sub C20_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles C20.CheckedChanged

        If C20.Checked = True Then

            C21.Checked = False
            C22.Checked = False
            C23.Checked = False
            C24.Checked = False
            C25.Checked = False
            C26.Checked = False

            Dim Conn As New OleDbConnection(ConnString)
            Dim adoCommand As OleDbDataAdapter
            Dim myAds As DataSet
            Dim mysql As String
            mysql = "SELECT * FROM DEPOSITARIO ORDER BY SOGGETTO"
            ' The connection is never opened here; Fill opens it for the query and closes it again
            ' because it found it closed.
            adoCommand = New OleDbDataAdapter(mysql, Conn)
            myAds = New DataSet
            adoCommand.Fill(myAds)
            DataGridView3.DataSource = myAds.Tables(0)
            Conn.Close()
            DataGridView3.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells


            ' Columns 0 to 2 are hidden and column 3, the first visible one, is shown in bold
            ' black.
            DataGridView3.Columns(0).Visible = False
            DataGridView3.Columns(1).Visible = False
            DataGridView3.Columns(2).Visible = False
            DataGridView3.Columns(3).DefaultCellStyle.ForeColor = Color.Black

            DataGridView3.Columns(3).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)

            Dim rowcount As Integer
            rowcount = DataGridView3.RowCount
            Dim Colore As Color
            ' Colouring goes row by row over the bound rows; cells 7 and 3 of a matching row get a
            ' yellow background.
            For i = 0 To rowcount - 1

                If DataGridView3.Rows(i).Cells(7).Value = "N" Then
                    DataGridView3.Rows(i).Cells(7).Style.BackColor = Color.Yellow
                    DataGridView3.Rows(i).Cells(3).Style.BackColor = Color.Yellow
                End If


            Next i


        End If

        If C20.Checked = False Then

            DataGridView3.CancelEdit()
            DataGridView3.Columns.Clear()
            DataGridView3.DataSource = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Rebinds DataGridView3 to all DEPOSITARIO rows with the same hidden columns and bold column 3
    ''' as C20_CheckedChanged, but without any yellow or red row marking.
    ''' </summary>
    Private Sub AggiornaDatagridview3()

        DataGridView3.Refresh()
        Dim Conn As New OleDbConnection(ConnString)
        Dim adoCommand As OleDbDataAdapter
        Dim myAds As DataSet
        Dim mysql As String

        mysql = "SELECT * FROM DEPOSITARIO ORDER BY SOGGETTO"
        adoCommand = New OleDbDataAdapter(mysql, Conn)
        myAds = New DataSet
        adoCommand.Fill(myAds)
        DataGridView3.DataSource = myAds.Tables(0)
        Conn.Close()
        DataGridView3.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

        DataGridView3.Columns(0).Visible = False
        DataGridView3.Columns(1).Visible = False
        DataGridView3.Columns(2).Visible = False
        DataGridView3.Columns(3).DefaultCellStyle.ForeColor = Color.Black

        DataGridView3.Columns(3).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)
        Dim Colore As Color

    End Sub

    Private Sub TabPage2_Click(sender As System.Object, e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage2_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage2.Enter

    End Sub

    ''' <summary>
    ''' Opens the DEPOSITARIO tab with the report viewer hidden and every mode check box unchecked;
    ''' C20, C21, C24, C25 and C26, if checked, run their unchecked branch, which empties
    ''' DataGridView3.
    ''' </summary>
    Private Sub DepositarioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DepositarioToolStripMenuItem.Click

        TabControl2.Visible = True
        TabControl2.SelectedTab = TabPage2


        ReportViewer3.Visible = False
        C20.Checked = False
        C21.Checked = False
        C22.Checked = False
        C23.Checked = False
        C24.Checked = False
        C25.Checked = False

        C26.Checked = False


    End Sub



    Private Sub DataGridView3_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick


    End Sub

    ''' <summary>
    ''' Gives the same listing as C20_CheckedChanged, but rows whose eighth cell holds "S" are
    ''' marked in red.
    ''' </summary>
    Private Sub C21_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles C21.CheckedChanged

        If C21.Checked = True Then

            C20.Checked = False
            C22.Checked = False
            C23.Checked = False
            C24.Checked = False
            C25.Checked = False
            C26.Checked = False

            Dim Conn As New OleDbConnection(ConnString)
            Dim adoCommand As OleDbDataAdapter
            Dim myAds As DataSet
            Dim mysql As String
            mysql = "SELECT * FROM DEPOSITARIO ORDER BY SOGGETTO"
            adoCommand = New OleDbDataAdapter(mysql, Conn)
            myAds = New DataSet
            adoCommand.Fill(myAds)
            DataGridView3.DataSource = myAds.Tables(0)
            Conn.Close()
            DataGridView3.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells


            DataGridView3.Columns(0).Visible = False
            DataGridView3.Columns(1).Visible = False
            DataGridView3.Columns(2).Visible = False
            DataGridView3.Columns(3).DefaultCellStyle.ForeColor = Color.Black

            DataGridView3.Columns(3).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)


            Dim rowcount As Integer
            rowcount = DataGridView3.RowCount
            Dim Colore As Color

            For i = 0 To rowcount - 1

                If DataGridView3.Rows(i).Cells(7).Value = "S" Then
                    DataGridView3.Rows(i).Cells(7).Style.BackColor = Color.Red
                    DataGridView3.Rows(i).Cells(3).Style.BackColor = Color.Red
                End If

            Next i


        End If


        If C21.Checked = False Then

            DataGridView3.CancelEdit()
            DataGridView3.Columns.Clear()
            DataGridView3.DataSource = Nothing

        End If


    End Sub

    ''' <summary>
    ''' Closes the DEPOSITARIO edit panel: unchecking the mode boxes runs the unchecked branches of
    ''' those that were on, then Panel3 is hidden.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        C20.Checked = False
        C22.Checked = False
        C23.Checked = False
        C24.Checked = False
        C25.Checked = False

        C23.Checked = False
        C21.Checked = False
        C26.Checked = False

        Panel3.Visible = False

    End Sub

    ''' <summary>
    ''' Insert mode for DEPOSITARIO: Cbo6 is shown with the subject types "S" and "P", M3 starts at
    ''' today's date, Cmd3 reads "Inserisci" and the detail fields are emptied. Picking a type in
    ''' Cbo6 then loads the name list and shows Panel3.
    ''' </summary>
    Private Sub C24_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles C24.CheckedChanged

        If C24.Checked = True Then
            C20.Checked = False
            C22.Checked = False
            C23.Checked = False
            C21.Checked = False
            C25.Checked = False

            C23.Checked = False
            C26.Checked = False
            Cbo6.Visible = True
            Cbo6.Text = ""
            Cbo6.Items.Clear()
            Cbo6.Items.Add("S")
            Cbo6.Items.Add("P")
            Cbo6.Focus()


            Dim data As String

            data = Date.Now.ToShortDateString
            M3.Text = data

            Cmd3.Text = "Inserisci"

            L17.Text = ""
            L16.Text = ""
            Cbo7.Text = ""
            L18.Text = ""
            M4.Text = ""
        End If


        If C24.Checked = False Then
            Cbo6.Visible = False
            DataGridView3.CancelEdit()
            DataGridView3.Columns.Clear()
            DataGridView3.DataSource = Nothing
        End If

    End Sub


    ''' <summary>
    ''' Looks up the subject chosen in Cbo7 and copies its ID into L16 and its CODICE into L18,
    ''' reading only the first row returned.
    ''' </summary>
    Private Sub RicercaSoggettoDepositario()

        L16.Text = ""
        Dim cmd As OleDbCommand
        Dim Conn As New OleDbConnection(ConnString)

        Dim mysql As String
        Dim reader As OleDbDataReader


        Conn.Open()
        mysql = "SELECT ID , COGNOME,CODICE FROM ANAGRAFEP WHERE COGNOME LIKE ?"
        ' Any Cbo6 value other than "S" keeps the ANAGRAFEP query; Cbo7_SelectedIndexChanged calls
        ' this only for "P" or "S".
        If Cbo6.Text = "S" Then mysql = "SELECT ID ,DENOMINAZIONE,CODICE FROM ANAGRAFES WHERE DENOMINAZIONE LIKE ?"
        cmd = New OleDbCommand(mysql, Conn)
        ' The single ? takes Cbo7's text for either query, because OleDb ignores the parameter
        ' name; LIKE compares against the text as entered, with no wildcards added.
        cmd.Parameters.AddWithValue("@COGNOME", Cbo7.Text)

        reader = cmd.ExecuteReader


        reader.Read()

        ' Column 1, the name, is selected but not copied, since the name is already in Cbo7.
        L16.Text = reader(0).ToString.Trim
        L18.Text = reader(2).ToString.Trim


        reader.Close()

        Conn.Close()

    End Sub
    Private Sub Cbo7_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cbo7.SelectedIndexChanged

        ' The lookup follows Cbo6: "P" searches ANAGRAFEP by COGNOME, and "S" searches ANAGRAFES
        ' by DENOMINAZIONE.
        If Cbo7.Text <> "" And (Cbo6.Text = "P" Or Cbo6.Text = "S") Then
            Call RicercaSoggettoDepositario()

        End If

    End Sub

    ''' <summary>
    ''' Choosing a subject type empties DataGridView3, shows Panel3 and fills the name list through
    ''' CaricaSoggettoSocieta for "S" or CaricaSoggetto for "P"; any other text does nothing.
    ''' </summary>
    Private Sub Cbo6_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cbo6.SelectedIndexChanged

        If Cbo6.Text = "S" Then
            DataGridView3.CancelEdit()
            DataGridView3.Columns.Clear()
            DataGridView3.DataSource = Nothing
            Call CaricaSoggettoSocieta()

            Panel3.Visible = True
        End If

        If Cbo6.Text = "P" Then
            DataGridView3.CancelEdit()
            DataGridView3.Columns.Clear()
            DataGridView3.DataSource = Nothing
            Panel3.Visible = True
            Call CaricaSoggetto()

        End If

    End Sub

    ''' <summary>
    ''' Update mode for DEPOSITARIO. The explicit column list fixes the grid cells as 0 ID, 1
    ''' ID_SOGG, 2 TIPO, 3 SOGGETTO, 4 CODICE, 5 DAL, 6 AL, 7 NOTE, and DataGridView3_CellClick
    ''' relies on cells 0 to 6.
    ''' </summary>
    Private Sub C25_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles C25.CheckedChanged

        If C25.Checked = True Then
            C20.Checked = False
            C22.Checked = False
            C23.Checked = False
            C21.Checked = False
            C24.Checked = False

            C23.Checked = False
            C26.Checked = False

            Cbo6.Visible = False
            Panel3.Visible = False

            DataGridView3.Visible = True

            Dim Conn As New OleDbConnection(ConnString)
            Dim adoCommand As OleDbDataAdapter
            Dim myAds As DataSet

            Dim mysql As String
            mysql = "SELECT ID,ID_SOGG,TIPO,SOGGETTO,CODICE,DAL,AL,NOTE FROM DEPOSITARIO ORDER BY SOGGETTO"
            adoCommand = New OleDbDataAdapter(mysql, Conn)
            myAds = New DataSet
            adoCommand.Fill(myAds)
            DataGridView3.DataSource = myAds.Tables(0)
            Conn.Close()
            DataGridView3.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            DataGridView3.Columns(0).Visible = False
            DataGridView3.Columns(1).Visible = False
            DataGridView3.Columns(2).Visible = False
            DataGridView3.Columns(3).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)

            ' Cmd3's caption is the mode flag read by DataGridView3_CellClick.
            Cmd3.Text = "Aggiorna"

        End If

        If C25.Checked = False Then
            Cbo6.Visible = False
            Panel3.Visible = False
            DataGridView3.CancelEdit()
            DataGridView3.Columns.Clear()
            DataGridView3.DataSource = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Delete mode for DEPOSITARIO: the same listing as C25_CheckedChanged without the NOTE column,
    ''' so cells 0 to 6 keep the same meaning, and Cmd3 reads "Elimina".
    ''' </summary>
    Private Sub C26_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles C26.CheckedChanged

        If C26.Checked = True Then
            C20.Checked = False
            C22.Checked = False
            C23.Checked = False
            C21.Checked = False
            C24.Checked = False

            C23.Checked = False
            C25.Checked = False
            Cbo6.Visible = False
            Panel3.Visible = False

            DataGridView3.Visible = True

            Dim Conn As New OleDbConnection(ConnString)
            Dim adoCommand As OleDbDataAdapter
            Dim myAds As DataSet

            Dim mysql As String
            mysql = "SELECT ID,ID_SOGG,TIPO,SOGGETTO,CODICE,DAL,AL FROM DEPOSITARIO ORDER BY SOGGETTO"
            adoCommand = New OleDbDataAdapter(mysql, Conn)
            myAds = New DataSet
            adoCommand.Fill(myAds)
            DataGridView3.DataSource = myAds.Tables(0)
            Conn.Close()
            DataGridView3.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            DataGridView3.Columns(0).Visible = False
            DataGridView3.Columns(1).Visible = False
            DataGridView3.Columns(2).Visible = False
            DataGridView3.Columns(3).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)
            Cmd3.Text = "Elimina"
        End If

        If C26.Checked = False Then
            Cbo6.Visible = False
            Panel3.Visible = False

            DataGridView3.CancelEdit()
            DataGridView3.Columns.Clear()
            DataGridView3.DataSource = Nothing
        End If

    End Sub

    Private Sub DataGridView3_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        On Error Resume Next
        ' Clicks load a row only when C25 or C26 has set the caption; in insert mode they do
        ' nothing.
        If Cmd3.Text = "Aggiorna" Or Cmd3.Text = "Elimina" Then
            Dim rowindex As Integer
            rowindex = DataGridView3.CurrentRow.Index

            ' L17 takes ID and L16 takes ID_SOGG, by the column order of the C25 and C26 queries.
            L17.Text = DataGridView3.Item(0, rowindex).Value & ""
            L16.Text = DataGridView3.Item(1, rowindex).Value & ""
            ' Cells 3 to 6 are read first, because setting Cbo6 to another type empties the grid.
            ' The subject type is set next so Cbo7's list for that type is loaded before its text
            ' is filled in.
            Dim Soggetto As Object = DataGridView3.Item(3, rowindex).Value
            Dim Codice As Object = DataGridView3.Item(4, rowindex).Value
            Dim Dal As Object = DataGridView3.Item(5, rowindex).Value
            Dim Al As Object = DataGridView3.Item(6, rowindex).Value
            Cbo6.Text = DataGridView3.Item(2, rowindex).Value & ""
            If Cbo6.Text = "S" Then
                Call CaricaSoggettoSocieta()
            End If
            If Cbo6.Text = "P" Then
                Call CaricaSoggetto()
            End If

            Cbo7.Text = Soggetto & ""
            L18.Text = Codice & ""
            M3.Text = Dal & ""
            M4.Text = Al & ""
            Panel3.Visible = True
            Cbo7.Focus()

            ' The grid is emptied so only the loaded row is edited in Panel3.
            DataGridView3.CancelEdit()
            DataGridView3.Columns.Clear()
            DataGridView3.DataSource = Nothing

        End If
    End Sub
    ''' <summary>
    ''' Checks whether the subject in L16 already has a DEPOSITARIO row. On the first match it shows
    ''' a message, empties L16 and Cbo7 and returns, so a caller can tell a duplicate by the empty
    ''' L16.
    ''' </summary>
    Private Sub ErroreDuplicazioneDepositario()

        Dim cmd As OleDbCommand

        Dim Conn As New OleDbConnection(ConnString)
        Dim mysql As String
        Dim reader As OleDbDataReader


        ' Int turns L16's text into a whole number, so "42" gives "WHERE ID_SOGG LIKE '42'"; empty
        ' or non-numeric text makes Int raise a conversion error before the query runs.
        mysql = "SELECT ID_SOGG FROM DEPOSITARIO  WHERE ID_SOGG LIKE '" & Int(L16.Text) & "' "
        cmd = New OleDbCommand(mysql, Conn)
        Conn.Open()
        reader = cmd.ExecuteReader
        While reader.Read

            MessageBox.Show("IL SOGGETTO E' GIA' PRESENTE  !", "DUPLICAZIONE", MessageBoxButtons.OK, MessageBoxIcon.Question)
            L16.Text = ""
            Cbo7.Text = ""
            Exit Sub


        End While
        ' Reached only when no row matched.
        reader.Close()
        Conn.Close()

    End Sub

End Class
