' Maintains records in the DEPOSITARIO table and lists or prints DEPOSITARIO and CASSETTOFISCALE
' data, all through OLE DB connections built from ConnString. Cmd3's caption picks insert, update
' or delete. Groups of check boxes act as mutually exclusive modes. Checking one box unchecks its
' siblings, and each sibling's handler then runs and empties the shared grid or hides the shared
' report viewer. For the reports, a DataSet table is filled and bound to an .rdlc file under the
' data source name "DataSet1".
Imports System.Data.OleDb
Imports System.Data.DataTable
Imports System.Diagnostics.Process
Imports Microsoft.Reporting.WinForms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cmd3's caption ("Inserisci", "Aggiorna" or "Elimina") picks the write to run. Each branch
    ''' asks for confirmation first. On success it shows a message, clears Cbo6, unchecks one box
    ''' (C24, C25 or C26) and hides Panel3. The required-field check on L16, Cbo7 and the M3 mask
    ''' gates all three branches, delete included.
    ''' </summary>
    Private Sub Cmd3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd3.Click
        Dim sStringa As String
        Dim cn As New OleDbConnection(ConnString)
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim NUlla As String

        ' An incomplete M4 mask is replaced with the all-zero date, so later tests only need to
        ' compare against the single form "00/00/0000". For example, partly typed input such as
        ' "12/03/" becomes "00/00/0000".
        If Not M4.MaskCompleted Then
            M4.Text = "00/00/0000"
        End If

        Dim today As Date
        ' ggx is today's date in the current culture's short format, stored as text in AGG by both
        ' insert and update.
        today = Date.Now
        Dim ggx As String
        ggx = today.ToShortDateString
        ' This runs only when L16 is filled and Cmd3 is in insert mode. The validation below still
        ' runs after the call returns.
        If L16.Text <> "" And Cmd3.Text = "Inserisci" Then
            ErroreDuplicazioneDepositario()
        End If
        If L16.Text = "" Or Cbo7.Text = "" Or Not M3.MaskCompleted Then
            MsgBox("ERRORE- ALCUNI CAMPI NON SONO STATI INSERITI ! ", MsgBoxStyle.Exclamation, "ERRORE.........")
        Else
            If Cmd3.Text = "Inserisci" Then
                Dim mongc As String
                ' The dialog result is held in a String and compared back to vbNo and vbYes. No
                ' leaves the handler; Yes runs the write.
                mongc = MsgBox("VUOI INSERIRE QUESTO SOGGETTO? ", MsgBoxStyle.YesNo, "INSERIMENTO SOGGETTO")
                If mongc = vbNo Then
                    Exit Sub
                End If
                If mongc = vbYes Then
                    If Not M4.MaskCompleted Then
                        M4.Text = "00/00/0000"
                    End If
                    ' CESSATO follows the end date: the all-zero date gives "N" and any real date
                    ' gives "S". For example, "31/12/2020" in M4 gives "S".
                    If M4.Text = "00/00/0000" Then
                        NUlla = "N"
                    Else
                        NUlla = "S"
                    End If
                    ' OLE DB parameters are positional and the names passed to AddWithValue are
                    ' ignored. The eight AddWithValue calls must therefore stay in the same order
                    ' as the eight listed columns.
                    sStringa = "INSERT INTO DEPOSITARIO " _
                   & "(ID_SOGG,TIPO,SOGGETTO,CODICE,DAL,AL,AGG,CESSATO) values(?,?,?,?,?,?,?,?);"
                    cn.Open()
                    ' The INSERT runs as the adapter's SelectCommand through Fill. A non-query
                    ' returns no rows, so ds stays empty and Fill only serves to execute the
                    ' statement.
                    da = New System.Data.OleDb.OleDbDataAdapter(sStringa, cn)
                    da.SelectCommand.Parameters.AddWithValue("@ID_SOGG", L16.Text)
                    da.SelectCommand.Parameters.AddWithValue("@TIPO", Cbo6.Text)
                    da.SelectCommand.Parameters.AddWithValue("@SOGGETTO", Cbo7.Text.ToString)
                    da.SelectCommand.Parameters.AddWithValue("@CODICE", L18.Text)
                    ' DAL, AL and AGG are passed as the text of the controls, not as Date values.
                    ' The sentinel "00/00/0000" is sent as is for AL.
                    da.SelectCommand.Parameters.AddWithValue("@DAL", M3.Text)
                    da.SelectCommand.Parameters.AddWithValue("@AL", M4.Text)
                    da.SelectCommand.Parameters.AddWithValue("@AGG", ggx)
                    da.SelectCommand.Parameters.AddWithValue("@CESSATO", NUlla)
                    ds = New DataSet()
                    da.Fill(ds)
                    MessageBox.Show("IL SOGGETTO E' STATO INSERITO !", "Inserimento  CNS", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    cn.Close()
                    Cbo6.Text = ""
                    C24.Checked = False
                    Panel3.Visible = False
                    Exit Sub
                End If
            End If
            If Cmd3.Text = "Aggiorna" Then
                Dim mongc As String
                mongc = MsgBox("VUOI AGGIORNARE QUESTO SOGGETTO ? ", MsgBoxStyle.YesNo, "AGGIORNAMENTO SOGGETTO")
                If mongc = vbNo Then
                    Exit Sub
                End If
                If mongc = vbYes Then
                    Dim cessato As String
                    cessato = ""
                    ' M4 was already normalised at the top of the handler, so an incomplete mask
                    ' arrives here as the all-zero date and gives "N".
                    If M4.Text <> "00/00/0000" Then
                        cessato = "S"
                    Else
                        cessato = "N"
                    End If
                    If Not M4.MaskCompleted Then
                        M4.Text = "00/00/0000"
                    End If
                    ' There are nine placeholders. LIKE with a wildcard-free value matches
                    ' exactly, so an L17 value of "42" updates only the row whose ID is 42.
                    sStringa = "Update DEPOSITARIO SET  ID_SOGG=?,TIPO=?,SOGGETTO=?,CODICE=?,DAL=?, AL=?, AGG=?,CESSATO=?  WHERE ID LIKE ? ;"
                    cn.Open()
                    da = New System.Data.OleDb.OleDbDataAdapter(sStringa, cn)
                    da.SelectCommand.Parameters.AddWithValue("@ID_SOGG", L16.Text.ToString)
                    da.SelectCommand.Parameters.AddWithValue("@TIPO", Cbo6.Text.ToString)
                    da.SelectCommand.Parameters.AddWithValue("@SOGGETTO", Cbo7.Text.ToString)
                    da.SelectCommand.Parameters.AddWithValue("@CODICE", L18.Text.ToString)
                    da.SelectCommand.Parameters.AddWithValue("@DAL", M3.Text)
                    da.SelectCommand.Parameters.AddWithValue("@AL", M4.Text)
                    da.SelectCommand.Parameters.AddWithValue("@AGG", ggx)
                    da.SelectCommand.Parameters.AddWithValue("@CESSATO", cessato)
                    ' This must stay the last parameter because the WHERE placeholder follows the
                    ' eight SET placeholders.
                    da.SelectCommand.Parameters.AddWithValue("@ID", L17.Text.ToString)
                    ds = New DataSet()
                    da.Fill(ds)
                    MessageBox.Show("IL SOGGETTO E' STATO AGGIORNATO  !", "AGGIORNAMENTO SOGGETTO", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    cn.Close()
                    Cbo6.Text = ""
                    C25.Checked = False
                    Panel3.Visible = False
                    Exit Sub
                End If
            End If
            If Cmd3.Text = "Elimina" Then
                Dim mongc As String
                mongc = MsgBox("VUOI ELIMINARE QUESTO SOGGETTO ? ", MsgBoxStyle.YesNo, "ELIMINAZIONE SOGGETTO")
                If mongc = vbNo Then
                    Exit Sub
                End If
                If mongc = vbYes Then
                    Dim sREplace As String
                    sREplace = Replace(Cbo1.Text.ToString, "'", "''")
                    ' The ID is appended to the SQL text. Int takes the numeric value of L17's
                    ' text, so "42" gives "... WHERE ID LIKE 42". Non-numeric text makes the
                    ' conversion throw before the connection is opened.
                    sStringa = "DELETE * FROM DEPOSITARIO  WHERE ID LIKE " & Int(L17.Text)
                    cn.Open()
                    da = New System.Data.OleDb.OleDbDataAdapter(sStringa, cn)
                    ds = New DataSet()
                    ' Fill executes the DELETE, and no rows come back.
                    da.Fill(ds)
                    MessageBox.Show("IL SOGGETTO E' STATO ELIMINATO !", "ELIMINAZIONE SOGGETTO", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    Cbo6.Text = ""
                    C26.Checked = False
                    Panel3.Visible = False
                    cn.Close()
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Lists records whose CESSATO is 'N', meaning records saved with the all-zero end date, in
    ''' Report5. Checking C22 unchecks the other boxes of its group before showing the viewer.
    ''' </summary>
    Private Sub C22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C22.CheckedChanged
        If C22.Checked = True Then
            C20.Checked = False
            C26.Checked = False
            C23.Checked = False
            C21.Checked = False
            C24.Checked = False
            C25.Checked = False
            ' This must come after the siblings are unchecked. Unchecking C23 runs its handler,
            ' which hides this same viewer, so showing it earlier could leave the report hidden.
            ReportViewer3.Visible = True
            Dim cnx As New OleDbConnection(ConnString)
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim Today As DateTime = DateTime.Now
            Dim Ggx As String = Today.ToShortDateString
            Dim cn As New OleDbConnection(ConnString)
            Dim Data As Date = Date.Today
            ' cnx is passed to the adapter closed, so Fill opens and closes it itself. LIKE 'N'
            ' has no wildcard and matches the value exactly.
            da = New OleDbDataAdapter("SELECT * FROM DEPOSITARIO WHERE CESSATO LIKE 'N'  ORDER BY SOGGETTO ", cnx)
            ds = New DataSet("DataSet1")
            da.Fill(ds, "DEPOSITARIO")
            ReportViewer3.ProcessingMode = ProcessingMode.Local
            ' The report file is resolved from the executable's folder.
            ReportViewer3.LocalReport.ReportPath = Application.StartupPath & "\Report5.rdlc"
            ' Clearing before Add stops a table from an earlier check from staying bound next to
            ' the new one.
            ReportViewer3.LocalReport.DataSources.Clear()
            ' The name "DataSet1" given to ReportDataSource is what the report binds to, so it
            ' must match the dataset name used inside Report5.rdlc.
            ReportViewer3.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables("DEPOSITARIO")))
            ReportViewer3.DocumentMapCollapsed = True
            ReportViewer3.RefreshReport()
        End If
        ' Also runs when a sibling handler unchecks C22, so switching modes hides the viewer
        ' before the new mode shows it again.
        If C22.Checked = False Then
            ReportViewer3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' When M4's text fails type validation and gives no parsed value, M4 is reset to "00/00/0000".
    ''' That is the same value Cmd3_Click treats as "no end date" and turns into CESSATO "N".
    ''' </summary>
    Private Sub M4_TypeValidationCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.TypeValidationEventArgs) Handles M4.TypeValidationCompleted
        If Not e.IsValidInput Then
            If e.ReturnValue = Nothing Then
                M4.Text = "00/00/0000"
            End If
        End If
    End Sub

    Private Sub ReportViewer3_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Mirrors C22 but lists CESSATO 'S' records, those saved with a real end date, in the same
    ''' Report5 layout.
    ''' </summary>
    Private Sub C23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C23.CheckedChanged
        If C23.Checked = True Then
            C20.Checked = False
            C26.Checked = False
            C22.Checked = False
            C21.Checked = False
            C24.Checked = False
            C25.Checked = False
            ' Shown only after the siblings are cleared, because unchecking C22 runs its handler,
            ' which hides this viewer.
            ReportViewer3.Visible = True
            Dim cnx As New OleDbConnection(ConnString)
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim Today As DateTime = DateTime.Now
            Dim Ggx As String = Today.ToShortDateString
            Dim cn As New OleDbConnection(ConnString)
            Dim Data As Date = Date.Today
            da = New OleDbDataAdapter("SELECT * FROM DEPOSITARIO WHERE CESSATO LIKE 'S'  ORDER BY SOGGETTO ", cnx)
            ds = New DataSet("DataSet1")
            da.Fill(ds, "DEPOSITARIO")
            ReportViewer3.ProcessingMode = ProcessingMode.Local
            ReportViewer3.LocalReport.ReportPath = Application.StartupPath & "\Report5.rdlc"
            ReportViewer3.LocalReport.DataSources.Clear()
            ReportViewer3.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables("DEPOSITARIO")))
            ReportViewer3.DocumentMapCollapsed = True
            ReportViewer3.RefreshReport()
        End If
        If C23.Checked = False Then
            ReportViewer3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Unchecking C27 to C33 runs the handler of each box that was checked, which empties
    ''' DataGridView4 or hides ReportViewer4. TabPage6 therefore opens with no listing, report or
    ''' form showing.
    ''' </summary>
    Private Sub CassettoFiscaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CassettoFiscaleToolStripMenuItem.Click

        TabControl2.Visible = True
        TabControl2.SelectedTab = TabPage6
        Panel4.Visible = False
        C27.Checked = False
        C28.Checked = False
        C29.Checked = False
        C30.Checked = False
        C31.Checked = False
        C32.Checked = False
        C33.Checked = False
        ReportViewer4.Visible = False
        Cbo8.Visible = False
    End Sub

    ''' <summary>
    ''' Lists CASSETTOFISCALE in DataGridView4, sorted by DENOMINAZIONE. Columns are hidden by
    ''' index, so the SELECT column order must stay aligned with Columns(0) to Columns(3). The first
    ''' three (ID, ID_CASSETTO, ID_SOGGETTO) are hidden, and DENOMINAZIONE is shown in bold black.
    ''' </summary>
    Private Sub C27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C27.CheckedChanged
        If C27.Checked = True Then
            C28.Checked = False
            C29.Checked = False
            C30.Checked = False
            C31.Checked = False
            C32.Checked = False
            C33.Checked = False
            Dim cn As New OleDbConnection(ConnString)
            Dim sSql As String
            Dim da As OleDbDataAdapter
            Dim ds As DataSet

            sSql = "SELECT ID,ID_CASSETTO,ID_SOGGETTO,DENOMINAZIONE,CODICE_FISCALE,SCADENZA,AGGIORNAMENTO FROM CASSETTOFISCALE ORDER BY DENOMINAZIONE"
            da = New OleDbDataAdapter(sSql, cn)
            ds = New DataSet
            da.Fill(ds)
            DataGridView4.DataSource = ds.Tables(0)
            cn.Close()
            DataGridView4.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DataGridView4.Columns(0).Visible = False
            DataGridView4.Columns(1).Visible = False
            DataGridView4.Columns(2).Visible = False
            DataGridView4.Columns(3).DefaultCellStyle.ForeColor = Color.Black
            DataGridView4.Columns(3).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)
        End If
        If C27.Checked = False Then
            DataGridView4.CancelEdit()
            DataGridView4.Columns.Clear()
            DataGridView4.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same grid layout as C27, but with the latest SCADENZA first. The hidden-column indices rely
    ''' on the same SELECT column order.
    ''' </summary>
    Private Sub C28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C28.CheckedChanged
        If C28.Checked = True Then
            C27.Checked = False
            C29.Checked = False
            C30.Checked = False
            C31.Checked = False
            C32.Checked = False
            C33.Checked = False
            Dim cn As OleDbConnection
            Dim sSql As String
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim Ggx As String
            Dim today As Date
            today = Date.Now
            Ggx = today.ToShortDateString
            cn = New OleDbConnection(ConnString)
            sSql = "SELECT ID,ID_CASSETTO,ID_SOGGETTO,DENOMINAZIONE,CODICE_FISCALE,SCADENZA,AGGIORNAMENTO FROM CASSETTOFISCALE  ORDER BY SCADENZA DESC "
            da = New OleDbDataAdapter(sSql, cn)
            ds = New DataSet
            da.Fill(ds)
            DataGridView4.DataSource = ds.Tables(0)
            cn.Close()
            DataGridView4.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DataGridView4.Columns(0).Visible = False
            DataGridView4.Columns(1).Visible = False
            DataGridView4.Columns(2).Visible = False
            DataGridView4.Columns(3).DefaultCellStyle.ForeColor = Color.Black
            DataGridView4.Columns(3).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)
        End If
        If C28.Checked = False Then
            DataGridView4.CancelEdit()
            DataGridView4.Columns.Clear()
            DataGridView4.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Prints the CASSETTOFISCALE list by DENOMINAZIONE through Report6. DisplayName "STAMPA" is
    ''' the name the viewer offers when the report is exported.
    ''' </summary>
    Private Sub C29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C29.CheckedChanged
        If C29.Checked = True Then
            C27.Checked = False
            C28.Checked = False
            C30.Checked = False
            C31.Checked = False
            C32.Checked = False
            C33.Checked = False
            ' Set after the sibling boxes are cleared, because unchecking C30 hides this same
            ' viewer.
            ReportViewer4.Visible = True
            Dim cnx As New OleDbConnection(ConnString)
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim Today As DateTime = DateTime.Now
            Dim Ggx As String = Today.ToShortDateString
            da = New OleDbDataAdapter("SELECT DENOMINAZIONE, CODICE_FISCALE,SCADENZA,AGGIORNAMENTO  FROM CASSETTOFISCALE ORDER BY DENOMINAZIONE ", cnx)
            ds = New DataSet("DataSet1")
            da.Fill(ds, "CASSETTOFISCALE")
            ReportViewer4.ProcessingMode = ProcessingMode.Local
            ReportViewer4.LocalReport.ReportPath = Application.StartupPath & "\Report6.rdlc"
            ReportViewer4.LocalReport.DataSources.Clear()
            ReportViewer4.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables("CASSETTOFISCALE")))
            ReportViewer4.DocumentMapCollapsed = True
            ReportViewer4.LocalReport.DisplayName = "STAMPA"
            ReportViewer4.RefreshReport()

        End If
        If C29.Checked = False Then
            ReportViewer4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Prints through Report7, sorted by SCADENZA, then DENOMINAZIONE, then AGGIORNAMENTO. Only
    ''' these three columns are selected, so Report7.rdlc can use only these fields.
    ''' </summary>
    Private Sub C30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C30.CheckedChanged
        If C30.Checked = True Then
            C27.Checked = False
            C28.Checked = False
            C29.Checked = False
            C31.Checked = False
            C32.Checked = False
            C33.Checked = False
            ReportViewer4.Visible = True
            Dim cnx As New OleDbConnection(ConnString)
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim Today As DateTime = DateTime.Now
            Dim Ggx As String = Today.ToShortDateString
            da = New OleDbDataAdapter("SELECT SCADENZA, DENOMINAZIONE, AGGIORNAMENTO  FROM CASSETTOFISCALE  ORDER BY SCADENZA,DENOMINAZIONE,AGGIORNAMENTO", cnx)
            ds = New DataSet("DataSet1")
            da.Fill(ds, "CASSETTOFISCALE")
            ReportViewer4.ProcessingMode = ProcessingMode.Local
            ReportViewer4.LocalReport.ReportPath = Application.StartupPath & "\Report7.rdlc"
            ReportViewer4.LocalReport.DataSources.Clear()
            ReportViewer4.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables("CASSETTOFISCALE")))
            ReportViewer4.DocumentMapCollapsed = True
            ReportViewer4.LocalReport.DisplayName = "STAMPA"
            ReportViewer4.RefreshReport()

        End If
        If C30.Checked = False Then
            ReportViewer4.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Resets the tab the same way the menu entry does: each box that was checked runs its own
    ''' cleanup handler when it is cleared.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        C27.Checked = False
        C28.Checked = False
        C29.Checked = False
        C30.Checked = False
        C31.Checked = False
        C32.Checked = False
        C33.Checked = False
        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' Starts insert mode. Cbo8 is refilled with "S" and "P", M5 is set to today's date, Cmd4 reads
    ''' "Inserisci", and L19 and L21 are blanked. Unchecking hides Cbo8 and Panel4 and empties the
    ''' grid.
    ''' </summary>
    Private Sub C31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C31.CheckedChanged

        If C31.Checked = True Then
            C27.Checked = False
            C28.Checked = False
            C29.Checked = False
            C30.Checked = False
            C32.Checked = False
            C33.Checked = False
            Cbo8.Visible = True
            Cbo8.Text = ""
            ' Items are cleared before being added, so checking C31 again does not duplicate the
            ' "S" and "P" entries.
            Cbo8.Items.Clear()
            Cbo8.Items.Add("S")
            Cbo8.Items.Add("P")
            Cbo8.Focus()
            Dim today As Date
            Dim ggx As String
            today = Date.Now
            ggx = today.ToShortDateString
            M5.Text = ggx
            Cmd4.Text = "Inserisci"
            L19.Text = ""
            L21.Text = ""
        End If
        If C31.Checked = False Then
            Cbo8.Visible = False
            Panel4.Visible = False
            DataGridView4.CancelEdit()
            DataGridView4.Columns.Clear()
            DataGridView4.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' "S" and "P" choose between the two loaders. The grid is emptied first, so each loader starts
    ''' from a grid with no columns or data source.
    ''' </summary>
    Private Sub Cbo8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo8.SelectedIndexChanged
        If Cbo8.Text = "S" Then
            DataGridView4.CancelEdit()
            DataGridView4.Columns.Clear()
            DataGridView4.DataSource = Nothing
            CaricaSoggettoSocieta()
            Panel4.Visible = True
        End If
        If Cbo8.Text = "P" Then
            DataGridView4.CancelEdit()
            DataGridView4.Columns.Clear()
            DataGridView4.DataSource = Nothing
            Panel4.Visible = True
            CaricaSoggetto()
        End If
    End Sub

    ''' <summary>
    ''' Looks up the chosen Cbo9 text by DENOMINAZIONE in ANAGRAFES when Cbo8 is "S", or by COGNOME
    ''' in ANAGRAFEP when it is "P". It then copies ID (column 0) and CODICE (column 2) of the first
    ''' returned row into L19 and L21.
    ''' </summary>
    Private Sub Cbo9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo9.SelectedIndexChanged
        If Cbo9.Text <> "" And Cbo8.Text = "S" Then
            L19.Text = ""
            L21.Text = ""

            Dim cn As New OleDbConnection(ConnString)
            Dim sSQL As String
            Dim Comm As OleDbCommand
            Dim Leggo As OleDbDataReader
            cn.Open()
            sSQL = "SELECT ID ,DENOMINAZIONE,CODICE FROM ANAGRAFES WHERE DENOMINAZIONE LIKE ?"
            Comm = New OleDbCommand(sSQL, cn)
            Comm.Parameters.AddWithValue("@DENOMINAZIONE", Cbo9.Text)
            Leggo = Comm.ExecuteReader
            ' With several matches, only the first returned row is used. With none, Read returns
            ' False and the Item access that follows throws.
            Leggo.Read()
            L19.Text = Leggo.Item(0).ToString.Trim
            L21.Text = Leggo.Item(2).ToString.Trim
            Leggo.Close()
            cn.Close()
        End If
        If Cbo9.Text <> "" And Cbo8.Text = "P" Then
            L19.Text = ""
            L21.Text = ""
            Dim cn As New OleDbConnection(ConnString)
            Dim sSQL As String
            Dim Comm As OleDbCommand
            Dim Leggo As OleDbDataReader
            cn.Open()
            ' Wildcard characters typed into Cbo9 would act as LIKE patterns here. Plain text
            ' matches a COGNOME exactly.
            sSQL = "SELECT ID ,COGNOME ,CODICE FROM ANAGRAFEP WHERE COGNOME LIKE ?"
            Comm = New OleDbCommand(sSQL, cn)
            Comm.Parameters.AddWithValue("@COGNOME", Cbo9.Text)
            Leggo = Comm.ExecuteReader
            Leggo.Read()
            L19.Text = Leggo.Item(0).ToString.Trim
            L21.Text = Leggo.Item(2).ToString.Trim
            Leggo.Close()
            cn.Close()
        End If
    End Sub

End Class
