' Form1 code for two registers: cards in the CARTA table, shown in DataGridView1 and printed
' through ReportViewer1, and deleted companies in the CANCELLA table, shown in DataGridView2 and
' ReportViewer2. Check boxes C11 to C15 behave as one exclusive group: checking one unchecks the
' other four, loads a filtered and sorted CARTA query into an rdlc report, and unchecking any of
' them brings back the default list from AperturaStampa. C16 to C19 and P2 switch DataGridView2
' between browsing CANCELLA and an insert panel that is filled with company names from ANAGRAFES,
' and choosing a name in Cbo5 copies that company's fields into labels. Each method that reads
' data creates its own OleDbConnection from ConnString instead of sharing one.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty combo text leaves the grid as it is; any other text clears DataGridView1 and fills
    ''' it again with the CARTA rows for that name.
    ''' </summary>
    Private Sub Cbo4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo4.SelectedIndexChanged
        If Cbo4.Text = "" Then Exit Sub
        ResetDataGridView()
        RicercaSoggettoDatagrid()
    End Sub

    ''' <summary>
    ''' The ? placeholder is bound by position, because OleDb ignores parameter names, so the
    ''' "NOMINATIVO" label has no effect. Cbo4.Text is passed with no wildcards added, so LIKE
    ''' matches only names equal to the text unless the text itself contains wildcard characters.
    ''' </summary>
    Private Sub RicercaSoggettoDatagrid()

        Dim conn As New OleDbConnection(ConnString)
        Dim dataSet As DataSet
        Dim dataAdapter As OleDbDataAdapter
        Dim Query As String
        Query = "SELECT *  FROM CARTA  where NOMINATIVO Like ? ;"

        conn.Open()


        dataAdapter = New OleDbDataAdapter(Query, conn)
        dataAdapter.SelectCommand.Parameters.AddWithValue("NOMINATIVO", Cbo4.Text)
        dataSet = New DataSet
        ' Fill with no table name creates a single table, which is why the grid binds to
        ' Tables(0). The connection was opened explicitly above, so Fill leaves it open until the
        ' Close below.
        dataAdapter.Fill(dataSet)
        DataGridView1.DataSource = dataSet.Tables(0)
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

        conn.Close()
    End Sub

    ''' <summary>
    ''' Clearing first keeps repeated calls from stacking copies of the list. The query has no
    ''' DISTINCT, so a name that appears on several CARTA rows appears several times in Cbo4.
    ''' </summary>
    Private Sub CaricaSoggettoDataGrid()
        Cbo4.Items.Clear()

        Dim Cmd As OleDbCommand
        Dim Conn_db As New OleDbConnection(ConnString)
        Dim dr As OleDbDataReader
        Dim Sql As String

        Sql = "SELECT NOMINATIVO FROM CARTA ORDER BY NOMINATIVO"
        Cmd = New OleDbCommand(Sql, Conn_db)
        Conn_db.Open()
        ' ExecuteReader needs the connection that was opened on the line above. Each row adds its
        ' NOMINATIVO value as an item, in the alphabetical order set by the query.
        dr = Cmd.ExecuteReader
        While dr.Read = True
            Cbo4.Items.Add(dr("NOMINATIVO"))
        End While

        'chiude il DataReader
        dr.Close()

        'Chiude connessione al database
        Conn_db.Close()
    End Sub

    ''' <summary>
    ''' Checking C9 puts the panel into "Elimina" mode. It unchecks C1 to C8 and C10, and each of
    ''' those boxes whose state actually changes runs its own CheckedChanged handler. It then shows
    ''' Cbo4 with a fresh name list and blanks the edit fields. Unchecking C9 empties Cbo4, hides
    ''' Panel1 and reloads DataGridView1 through AggiornaDatagridview1.
    ''' </summary>
    Private Sub C9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C9.CheckedChanged

        If C9.Checked = True Then

            C1.Checked = False
            C2.Checked = False
            C3.Checked = False
            C4.Checked = False
            C5.Checked = False
            C6.Checked = False
            C7.Checked = False
            C8.Checked = False
            C10.Checked = False
            Cbo4.Visible = True
            Cbo4.Text = "Seleziona"
            CaricaSoggettoDataGrid()
            L1.Text = ""
            L2.Text = ""
            Cbo1.Text = ""
            Cbo2.Text = ""
            M1.Text = ""
            Cbo3.Text = ""
            Cmd1.Text = "Elimina"
        End If

        ' This is a second If rather than an Else, but the first block never changes C9, so only
        ' one of the two blocks runs on any event.
        If C9.Checked = False Then
            Cbo4.Items.Clear()
            Panel1.Visible = False
            AggiornaDatagridview1()

        End If
    End Sub
    ''' <summary>
    ''' The INSERT runs through the adapter's SelectCommand, and Fill executes it as an ordinary
    ''' command. The statement returns no rows, so the DataSet stays empty; the only effect is the
    ''' new PROGRCARTA row holding Cbo3.Text in N.
    ''' </summary>
    Private Sub InserisciProgrEliminato()

        Dim conn As New OleDbConnection(ConnString)
        Dim dataSet As DataSet
        Dim dataAdapter As OleDbDataAdapter
        Dim Query As String


        Query = "INSERT INTO PROGRCARTA(N) values(?);"


        conn.Open()

        dataAdapter = New OleDbDataAdapter(Query, conn)
        dataAdapter.SelectCommand.Parameters.AddWithValue("N", Cbo3.Text.ToString)
        dataSet = New DataSet
        dataAdapter.Fill(dataSet)

        conn.Close()


    End Sub

    ''' <summary>
    ''' Int(Cbo3.Text) turns the combo text into a number before it is joined into the SQL. For
    ''' example, "15" produces "DELETE * FROM PROGRCARTA  WHERE N LIKE 15", which removes the rows
    ''' whose N is 15. Text that cannot be read as a number throws at this point, before the
    ''' connection is opened.
    ''' </summary>
    Private Sub EliminaProgCarta()

        Dim conn As New OleDbConnection(ConnString)
        Dim dataSet As DataSet
        Dim dataAdapter As OleDbDataAdapter
        Dim Query As String
        Query = "DELETE * FROM PROGRCARTA  WHERE N LIKE " & Int(Cbo3.Text)
        conn.Open()

        dataAdapter = New OleDbDataAdapter(Query, conn)
        dataSet = New DataSet
        dataAdapter.Fill(dataSet)

        conn.Close()
    End Sub


    ''' <summary>
    ''' C11 lists managed cards (GESTITO = 'S') whose expiry is after today, sorted by name, using
    ''' Report2.rdlc. Today's date is joined into the SQL as text in the machine's short date
    ''' format, so the filter relies on Access reading that text as the same date.
    ''' </summary>
    Private Sub C11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C11.CheckedChanged
        If C11.Checked = True Then
            C12.Checked = False
            C13.Checked = False
            C14.Checked = False
            C15.Checked = False

            ReportViewer1.Visible = True

            Dim dbLocale As New OleDbConnection(ConnString)
            Dim adesso = DateTime.Now
            Dim adtLocale As New OleDbDataAdapter("SELECT NOMINATIVO,NCARTA,SCADENZA,GESTITO FROM CARTA WHERE CDATE(SCADENZA) > '" + adesso.ToShortDateString + "' AND GESTITO = 'S'  ORDER BY NOMINATIVO ", dbLocale)
            Dim dstLocale As New DataSet("DataSet1")
            ' The connection is never opened here: Fill opens a closed connection itself and
            ' closes it again when it finishes.
            adtLocale.Fill(dstLocale, "CARTA")
            'carica il report predefinito
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ' The path comes from the executable's folder, where Report2.rdlc must be.
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\Report2.rdlc"
            'pulisci la datasource
            ReportViewer1.LocalReport.DataSources.Clear()
            ' "DataSet1" has to match the dataset name defined inside the rdlc file, since the
            ' report binds its fields through that name and not through the .NET DataSet's own
            ' name.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dstLocale.Tables("CARTA")))
            ReportViewer1.DocumentMapCollapsed = True
            ReportViewer1.LocalReport.DisplayName = "STAMPA"
            ReportViewer1.RefreshReport()

        End If
        ' This block runs whenever C11 becomes unchecked, including when another report box
        ' unchecks it. Switching from C12 to C11 therefore loads the default report first, then
        ' the C11 block continues and loads Report2, so the report of the box just checked is what
        ' stays on screen.
        If C11.Checked = False Then

            AperturaStampa()
        End If
    End Sub

    ''' <summary>
    ''' This is the default print list: every managed card (GESTITO = 'S') with all columns,
    ''' earliest expiry first, shown with Report1.rdlc. It is the only report here that uses
    ''' Report1; the check box reports use Report2.
    ''' </summary>
    Private Sub AperturaStampa()

        ReportViewer1.Visible = True
        Dim dbLocale As New OleDbConnection(ConnString)
        Dim adtLocale As New OleDbDataAdapter("SELECT * FROM CARTA WHERE GESTITO = 'S'  ORDER BY SCADENZA ASC", dbLocale)
        Dim dstLocale As New DataSet("DataSet1")
        adtLocale.Fill(dstLocale, "CARTA")
        'carica il report predefinito
        ReportViewer1.ProcessingMode = ProcessingMode.Local
        ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\Report1.rdlc"
        'pulisci la datasource
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dstLocale.Tables("CARTA")))
        ReportViewer1.DocumentMapCollapsed = True
        ReportViewer1.LocalReport.DisplayName = "STAMPA"
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' There is no Handles clause, so nothing in this code attaches this method to the viewer's
    ''' Load event.
    ''' </summary>
    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' C13 shows the managed cards sorted by expiry date, with the same four columns and the same
    ''' Report2.rdlc layout as the other check box reports.
    ''' </summary>
    Private Sub C13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C13.CheckedChanged
        If C13.Checked = True Then

            C11.Checked = False
            C12.Checked = False
            C14.Checked = False
            C15.Checked = False

            ReportViewer1.Visible = True
            ReportViewer1.RefreshReport()
            Dim dbLocale As New OleDbConnection(ConnString)
            Dim adtLocale As New OleDbDataAdapter("SELECT SCADENZA,NOMINATIVO,GESTITO,NCARTA  FROM CARTA WHERE GESTITO='S' ORDER BY SCADENZA ", dbLocale)
            Dim dstLocale As New DataSet("DataSet1")
            adtLocale.Fill(dstLocale, "CARTA")
            'carica il report predefinito
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\Report2.rdlc"
            'pulisci la datasource
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dstLocale.Tables("CARTA")))
            ReportViewer1.DocumentMapCollapsed = True
            ReportViewer1.LocalReport.DisplayName = "STAMPA"
            ReportViewer1.RefreshReport()

        End If
        If C13.Checked = False Then

            AperturaStampa()
        End If
    End Sub

    Private Sub OrdinaData()
        Dim dbLocale As New OleDbConnection(ConnString)
        Dim adtLocale As New OleDbDataAdapter("SELECT SCADENZA  FROM CARTA  ORDER BY SCADENZA", dbLocale)
        Dim dstLocale As New DataSet("DataSet1")
        adtLocale.Fill(dstLocale, "CARTA")

    End Sub

    ''' <summary>
    ''' C12 shows the same managed-card columns as the other check box reports, ordered by card
    ''' number (NCARTA).
    ''' </summary>
    Private Sub C12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C12.CheckedChanged

        If C12.Checked = True Then

            C11.Checked = False
            C13.Checked = False
            C14.Checked = False
            C15.Checked = False

            ReportViewer1.Visible = True

            Dim dbLocale As New OleDbConnection(ConnString)
            Dim adesso = DateTime.Now
            Dim sAdesso As String = adesso.ToShortDateString
            Dim adtLocale As New OleDbDataAdapter("SELECT NCARTA,NOMINATIVO,SCADENZA,GESTITO FROM CARTA WHERE GESTITO='S' ORDER BY NCARTA ", dbLocale)
            Dim dstLocale As New DataSet("DataSet1")
            adtLocale.Fill(dstLocale, "CARTA")
            'carica il report predefinito
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\Report2.rdlc"
            'pulisci la datasource
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dstLocale.Tables("CARTA")))
            ReportViewer1.DocumentMapCollapsed = True
            ReportViewer1.LocalReport.DisplayName = "STAMPA"
            ReportViewer1.RefreshReport()

        End If
        If C12.Checked = False Then

            AperturaStampa()
        End If
    End Sub

    ''' <summary>
    ''' C14 is the only report that selects unmanaged cards (GESTITO = 'N'), ordered by name.
    ''' </summary>
    Private Sub C14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C14.CheckedChanged


        If C14.Checked = True Then

            C11.Checked = False
            C13.Checked = False
            C12.Checked = False
            C15.Checked = False
            ReportViewer1.Visible = True

            Dim dbLocale As New OleDbConnection(ConnString)

            Dim adesso = DateTime.Now
            Dim sAdesso As String = adesso.ToShortDateString
            Dim dbLocale1 As New OleDbConnection(ConnString)
            Dim adtLocale As New OleDbDataAdapter("SELECT NCARTA,NOMINATIVO,SCADENZA,GESTITO FROM CARTA WHERE GESTITO='N' ORDER BY NOMINATIVO", dbLocale)
            Dim dstLocale As New DataSet("DataSet1")
            adtLocale.Fill(dstLocale, "CARTA")
            'carica il report predefinito
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\Report2.rdlc"
            'pulisci la datasource
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dstLocale.Tables("CARTA")))
            ReportViewer1.DocumentMapCollapsed = True
            ReportViewer1.LocalReport.DisplayName = "STAMPA"
            ReportViewer1.RefreshReport()
        End If

        If C14.Checked = False Then

            AperturaStampa()
        End If
    End Sub

    ''' <summary>
    ''' C15 lists cards whose expiry is before today, with no filter on GESTITO, oldest first.
    ''' DATE() is worked out by the database engine itself, so no date text from .NET enters this
    ''' query.
    ''' </summary>
    Private Sub C15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C15.CheckedChanged
        If C15.Checked = True Then

            C11.Checked = False
            C13.Checked = False
            C12.Checked = False
            C14.Checked = False
            ReportViewer1.Visible = True


            Dim dbLocale As New OleDbConnection(ConnString)

            Dim adesso = DateTime.Now
            Dim sAdesso As String = adesso.ToShortDateString
            Dim dbLocale1 As New OleDbConnection(ConnString)

            Dim dateTemp As Date = DateTime.Today()
            Dim adtLocale As New OleDbDataAdapter("SELECT * FROM CARTA WHERE [SCADENZA] < DATE()  ORDER BY SCADENZA", dbLocale)
            Dim dstLocale As New DataSet("DataSet1")
            adtLocale.Fill(dstLocale, "CARTA")
            'carica il report predefinito
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\Report2.rdlc"
            'pulisci la datasource
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dstLocale.Tables("CARTA")))
            ReportViewer1.DocumentMapCollapsed = True
            ReportViewer1.LocalReport.DisplayName = "STAMPA"
            ReportViewer1.RefreshReport()
        End If
        If C15.Checked = False Then
            AperturaStampa()

        End If
    End Sub

    ''' <summary>
    ''' The menu item opens TabPage3 and writes today's date into M2. Assigning a Date to Text
    ''' converts it using the current culture's date format.
    ''' </summary>
    Private Sub SocietaCancellateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SocietaCancellateToolStripMenuItem.Click
        TabControl2.Visible = True
        TabControl2.SelectedTab = TabPage3
        Dim Oggi As Date = DateTime.Today()
        M2.Text = Oggi
    End Sub

    ''' <summary>
    ''' The menu item opens TabPage1 and reloads DataGridView1 so the card list is current.
    ''' </summary>
    Private Sub GestioneCNSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GestioneCNSToolStripMenuItem.Click
        TabControl2.Visible = True
        TabControl2.SelectedTab = TabPage1
        AggiornaDatagridview1()
    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub

    ''' <summary>
    ''' The deleted-company report: all CANCELLA rows, ordered by DENOMINAZIONE, rendered with
    ''' Report4.rdlc under the same "DataSet1" name that the other reports use.
    ''' </summary>
    Private Sub ElencoCancellate()
        ReportViewer2.Visible = True

        Dim dbLocale As New OleDbConnection(ConnString)

        Dim sAdesso As String = DateTime.Now.ToShortDateString
        Dim dbLocale1 As New OleDbConnection(ConnString)

        Dim dateTemp As Date = DateTime.Today()
        Dim adtLocale As New OleDbDataAdapter("SELECT * FROM CANCELLA  ORDER BY DENOMINAZIONE ", dbLocale)
        Dim dstLocale As New DataSet("DataSet1")
        adtLocale.Fill(dstLocale, "CANCELLA")
        'carica il report predefinito
        ReportViewer2.ProcessingMode = ProcessingMode.Local
        ReportViewer2.LocalReport.ReportPath = Application.StartupPath + "\Report4.rdlc"
        'pulisci la datasource
        ReportViewer2.LocalReport.DataSources.Clear()
        ReportViewer2.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dstLocale.Tables("CANCELLA")))
        ReportViewer2.DocumentMapCollapsed = True
        ReportViewer2.LocalReport.DisplayName = "STAMPA"
        ReportViewer2.RefreshReport()
    End Sub
    ''' <summary>
    ''' Each time focus enters TabControl2, CANCELLA is queried again and ReportViewer2 is rebuilt.
    ''' </summary>
    Private Sub TabControl2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.Enter
        ElencoCancellate()
    End Sub

    ''' <summary>
    ''' This reloads DataGridView2 with every CANCELLA row ordered by name. The first two columns
    ''' are hidden, so the code depends on the table's column order staying the same.
    ''' </summary>
    Private Sub AggiornaDatagridview2()


        DataGridView2.Refresh()

        Dim conn As New OleDbConnection(ConnString)
        Dim dataSet As DataSet
        Dim dataAdapter As OleDbDataAdapter
        Dim Query As String


        Query = "SELECT * FROM CANCELLA ORDER BY DENOMINAZIONE  "


        dataAdapter = New OleDbDataAdapter(Query, conn)
        dataSet = New DataSet
        dataAdapter.Fill(dataSet)
        DataGridView2.DataSource = dataSet.Tables(0)

        ' The connection was never opened in this method, because Fill opened and closed it
        ' itself, so this Close changes nothing.
        conn.Close()


        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        DataGridView2.Columns(0).Visible = False
        DataGridView2.Columns(1).Visible = False


    End Sub

    ''' <summary>
    ''' C16 is the browse view: it unchecks C17 to C19, styles column 5 in blue bold and rebinds the
    ''' grid to CANCELLA. The styling runs before the query, so the grid must already have at least
    ''' six columns when this handler fires.
    ''' </summary>
    Private Sub C16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C16.CheckedChanged
        If C16.Checked = True Then
            C17.Checked = False
            C18.Checked = False
            C19.Checked = False

            DataGridView2.BackgroundColor = System.Drawing.Color.LightGray
            DataGridView2.BorderStyle = BorderStyle.Fixed3D
            DataGridView2.Refresh()
            DataGridView2.Columns(5).DefaultCellStyle.ForeColor = Color.Blue
            DataGridView2.Columns(5).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)


            Dim adesso = DateTime.Now
            Dim sAdesso As String = adesso.ToShortDateString
            Dim dbLocale As New OleDbConnection(ConnString)
            Dim SAdtLocale As String
            SAdtLocale = "SELECT * FROM CANCELLA ORDER BY DENOMINAZIONE"
            Dim adtLocale As New OleDbDataAdapter(SAdtLocale, dbLocale)
            Dim dstLocale As New DataSet()
            adtLocale.Fill(dstLocale)
            DataGridView2.DataSource = dstLocale.Tables(0)
            dbLocale.Close()
            DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            DataGridView2.Columns(0).Visible = False
            DataGridView2.Columns(1).Visible = False
        End If

        If C16.Checked = False Then
            AggiornaDatagridview2()

        End If
    End Sub

    ''' <summary>
    ''' DentroTabPage3 is a form-level flag. Once it is True, later entries to TabPage3 skip the
    ''' reload, so the grid is filled only on the first entry.
    ''' </summary>
    Private Sub TabPage3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        If DentroTabPage3 Then Exit Sub
        DentroTabPage3 = True
        AggiornaDatagridview2()
    End Sub

    ''' <summary>
    ''' One read of ANAGRAFES feeds the same alphabetical company list into four combos, and each
    ''' combo is cleared first so reloading never duplicates entries.
    ''' </summary>
    Private Sub CaricaSoggettoSocieta()
        Cbo5.Items.Clear()
        Cbo7.Items.Clear()
        Cbo9.Items.Clear()
        Cbo25.Items.Clear()


        Dim Cmd As OleDbCommand
        Dim Conn_db As New OleDbConnection(ConnString)
        Dim dr As OleDbDataReader
        Dim Sql As String

        Sql = "SELECT denominazione FROM ANAGRAFES ORDER BY denominazione"
        Cmd = New OleDbCommand(Sql, Conn_db)
        Conn_db.Open()
        dr = Cmd.ExecuteReader
        While dr.Read = True
            Cbo5.Items.Add(dr("denominazione"))
            Cbo7.Items.Add(dr("denominazione"))
            Cbo9.Items.Add(dr("denominazione"))
            Cbo25.Items.Add(dr("denominazione"))
        End While

        'chiude il DataReader
        dr.Close()

        'Chiude connessione al database
        Conn_db.Close()
    End Sub
    ''' <summary>
    ''' This does the same load as AggiornaDatagridview2, then makes the grid visible and applies
    ''' the column 5 styling after binding, when the six columns are sure to exist.
    ''' </summary>
    Private Sub AggiornaSocieta()

        DataGridView2.Visible = True


        Dim conn As New OleDbConnection(ConnString)
        Dim dataSet As DataSet
        Dim dataAdapter As OleDbDataAdapter
        Dim Query As String

        Query = "SELECT * FROM CANCELLA ORDER BY DENOMINAZIONE"


        dataAdapter = New OleDbDataAdapter(Query, conn)
        dataSet = New DataSet
        dataAdapter.Fill(dataSet)
        DataGridView2.DataSource = dataSet.Tables(0)

        conn.Close()

        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        DataGridView2.Columns(0).Visible = False
        DataGridView2.Columns(1).Visible = False
        DataGridView2.Visible = True

        DataGridView2.BackgroundColor = System.Drawing.Color.LightGray
        DataGridView2.BorderStyle = BorderStyle.Fixed3D
        DataGridView2.Refresh()
        DataGridView2.Columns(5).DefaultCellStyle.ForeColor = Color.Blue
        DataGridView2.Columns(5).DefaultCellStyle.Font = New Font(DefaultFont, FontStyle.Bold)

    End Sub
    ''' <summary>
    ''' C17 opens the insert panel. Columns.Clear and DataSource = Nothing empty the grid so no old
    ''' rows show while Panel2 is in use. The company combos are reloaded, the labels are blanked,
    ''' M2 gets today's short date and Cmd2 is set to "Inserisci".
    ''' </summary>
    Private Sub C17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C17.CheckedChanged
        If C17.Checked = True Then
            Panel2.Visible = True
            C16.Checked = False
            C18.Checked = False
            C19.Checked = False

            DataGridView2.CancelEdit()
            DataGridView2.Columns.Clear()
            DataGridView2.DataSource = Nothing

            Cbo5.Text = "Seleziona"
            CaricaSoggettoSocieta()
            L11.Text = ""
            L10.Text = ""
            L12.Text = ""
            L13.Text = ""
            M2.Text = ""
            Cbo5.Focus()
            Dim soggi As Date = DateTime.Now
            Dim oggi As String = soggi.ToShortDateString
            M2.Text = oggi

            Cmd2.Text = "Inserisci"

        End If

        ' Unchecking C17, including when C16 or P2 unchecks it, hides Panel2 and rebinds the
        ' styled CANCELLA list.
        If C17.Checked = False Then
            Panel2.Visible = False
            AggiornaSocieta()
        End If
    End Sub

    ''' <summary>
    ''' P2 unchecks all four boxes. CheckedChanged fires only for boxes whose state changes, so if
    ''' C17 was checked its handler reloads the grid once, and the AggiornaSocieta call below
    ''' reloads it a second time.
    ''' </summary>
    Private Sub P2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2.Click
        C16.Checked = False
        C17.Checked = False
        C18.Checked = False
        C19.Checked = False
        Panel2.Visible = False
        AggiornaSocieta()
    End Sub

    ''' <summary>
    ''' L10 is blanked first so that a name with no match leaves it empty. L12 and L13 are only
    ''' overwritten when a row is found.
    ''' </summary>
    Private Sub RicercaSocieta()
        L10.Text = ""
        Dim cmd As OleDbCommand


        Dim conn As New OleDbConnection(ConnString)
        conn.Open()
        Dim dr As OleDbDataReader
        Dim sql As String
        sql = "SELECT ID,DENOMINAZIONE,CODICE,PARTITA FROM ANAGRAFES WHERE DENOMINAZIONE LIKE ?"
        cmd = New OleDbCommand(sql, conn)
        cmd.Parameters.AddWithValue("DENOMINAZIONE", Cbo5.Text)

        dr = cmd.ExecuteReader
        ' When no company matches, Read returns False and the Item calls below are skipped; with
        ' several matches only the first row is used.
        If dr.Read() Then

            ' The columns are read by position in the SELECT list: 0 is ID, 2 is CODICE and 3 is
            ' PARTITA. DENOMINAZIONE at position 1 is skipped because the combo already shows it.
            L10.Text = dr.Item(0).ToString.Trim
            L12.Text = dr.Item(2).ToString.Trim
            L13.Text = dr.Item(3).ToString.Trim
        End If

        dr.Close()
        conn.Close()
    End Sub

    ''' <summary>
    ''' An empty Cbo5 text is ignored. Any other text looks up the company with the parameterised
    ''' LIKE in RicercaSocieta.
    ''' </summary>
    Private Sub Cbo5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo5.SelectedIndexChanged
        If Cbo5.Text = "" Then Exit Sub
        RicercaSocieta()
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub
End Class
