' Keeps a diary of notes in the DIARIO table of an Access database, read and written through Jet
' OLE DB, with each method opening its own connection from ConnString. The menu handlers set
' Cmd1's caption to Inserisci, Aggiorna or Elimina, and Cmd1_Click chooses its INSERT, UPDATE or
' DELETE by that caption. A click on a grid row copies the row into the edit fields and puts its
' ID in L1, which the update and delete use as the key; the grid is then cleared and hidden.
' Reports load DIARIO into a DataSet named DataSet1 for Report1.rdlc, either whole or filtered by
' the associate or group picked on Panel2. The status bar shows the IP address, date and time,
' filled on load and again on each Timer1 tick.
Imports System.Windows.Forms
Imports System.Net
Imports system.Diagnostics
Imports System.IO
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System
Imports System.ComponentModel
Imports System.Drawing.Printing


''' <summary>
''' One form holds the edit panel, the grid, the search panel and the report viewer, and switches
''' between them by toggling their Visible flags.
''' </summary>
Public Class Diario


    ''' <summary>
    ''' Points at database.mdb in the executable's folder; every query below builds a fresh
    ''' OleDbConnection from this string.
    ''' </summary>
    Public ConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & Application.StartupPath & "\database.mdb;Persist Security Info=False;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
    Public Property Cancel() As Boolean

    ''' <summary>
    ''' A closing handler that finds this at 1 calls End without asking; Diario_Load sets it to 0,
    ''' so both close paths show the Yes/No prompt.
    ''' </summary>
    Dim Chiudi1 As Integer

    Private Sub Diario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' End stops the whole process at once, so nothing after it in this handler or in other
        ' forms runs.
        If Chiudi1 = 1 Then End
        Dim intTmp As Object
        ' DefaultButton2 makes No the default answer.
        intTmp = MsgBox("Chiudere il Programma?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Chiudi")
        If intTmp = MsgBoxResult.Yes Then
            End
        Else
            ' Cancelling the close event keeps the form open after a No answer.
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Starts with the edit tab and panel hidden, so only the menu and the report are in view until
    ''' a menu item is chosen.
    ''' </summary>
    Private Sub Diario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TabControl2.Visible = False
        Panel1.Visible = False
        Chiudi1 = 0

        Dim addr As IPAddress
        Try
            ' Takes the first address the host name resolves to; any lookup failure jumps to the
            ' Catch block, which shows the loopback address instead.
            addr = Dns.GetHostByName(Dns.GetHostName.ToString).AddressList(0)
            ToolStripStatusLabel2.Text = "Indirizzo IP:  " + addr.ToString()
            ' Its result is not kept; this lookup matters only in that an exception here also
            ' sends control to the Catch block.
            Dns.GetHostEntry(addr.ToString())
            ToolStripStatusLabel3.Text = "Data corrente: " & Now.Date.ToString.Substring(0, 10)
            ' TimeSpan text is "hh:mm:ss" plus any fraction, so "14:07:32.1234567" is cut to
            ' "14:07:32".
            ToolStripStatusLabel4.Text = "Ora corrente: " & Now.TimeOfDay.ToString.Substring(0, 8)
            ToolStripStatusLabel5.Text = "Release by Valsara 2018 vers. 1.0"
        Catch ex As Exception
            ToolStripStatusLabel2.Text = "Indirizzo IP:  127.0.0.1"
            ToolStripStatusLabel3.Text = "Data corrente: " & Now.Date.ToString.Substring(0, 10)
            ToolStripStatusLabel4.Text = "Ora corrente: " & Now.TimeOfDay.ToString.Substring(0, 8)
            ToolStripStatusLabel5.Text = "Release by Valsara 2018 vers.1.0"
            Exit Try
        End Try

        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' The prompt is the same as in FormClosing, but a menu click has no event to cancel, so a No
    ''' answer just returns.
    ''' </summary>
    Private Sub EsciToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        If Chiudi1 = 1 Then End
        Dim intTmp As Object
        intTmp = MsgBox("Chiudere il Programma?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Chiudi")
        If intTmp = MsgBoxResult.Yes Then
            End
        Else
        End If
    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Panel1.Visible = False
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
    ''' <summary>
    ''' CodeBase is a file URI rather than a plain path, so the folder returned keeps the URI
    ''' prefix; the report and database paths use Application.StartupPath instead.
    ''' </summary>
    Public Function AppPath() As String
        AppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase.ToString)
    End Function

    ''' <summary>
    ''' One button serves three modes: its caption, set by the menu handlers, selects the branch,
    ''' and each branch asks for confirmation first, returning on No.
    ''' </summary>
    Private Sub Cmd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd1.Click
        Dim cnStr As OleDbConnection = New OleDbConnection(ConnString)
        Dim Inserisci As String
        Dim Aggs As String
        Dim Elimina As String
        Dim res As String


        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        ' Today's short date goes into AGG on both insert and update, marking when the row was
        ' last written.
        Dim Paperless_Agg As String = DateTime.Now.ToShortDateString
        ' The picker's date is stored as text in the current culture's short format, not as a date
        ' value.
        Dim Data1 As String = D1.Value.ToString("d") ' tipo:  dd/mm/yyyy

        If Cmd1.Text = "Inserisci" Then
            res = MsgBox("VUOI INSERIRE QUESTA NOTA ? ", MsgBoxStyle.YesNo, "INSERIMENTO NOTA")
            If res = vbNo Then Exit Sub
            If res = vbYes Then
                ' Doubling each quote keeps the text inside the SQL literal, e.g. O'Neil becomes
                ' O''Neil.
                Dim riga1 As String = Replace(T1.Text.ToString, "'", "''")

                ' A blank amount becomes 0, so IMPORTO never receives an empty string.
                If T2.Text = "" Then
                    T2.Text = 0
                End If
                ' Associate and group are stored in upper case, so the lists filled by
                ' CaricaAssociato and CaricaGruppo show them that way; every value, IMPORTO
                ' included, goes in as a quoted string.
                Inserisci = "INSERT INTO DIARIO (DATA,NOTA,ASSOCIATO,GRUPPO,IMPORTO,AGG) values ('" & Data1 & "','" & riga1 & "','" & Replace(Cbo1.Text.ToString.ToUpper, "'", "''") & "','" & Replace(Cbo2.Text.ToString.ToUpper, "'", "''") & "','" & Replace(T2.Text.ToString, "'", "''") & "','" & Paperless_Agg & "');"
                cnStr.Open()
                da = New OleDbDataAdapter(Inserisci, cnStr)
                ds = New DataSet
                ' Fill is used here only to run the action query; the DataSet receives no table.
                da.Fill(ds)
                cnStr.Close()
                MessageBox.Show("LA NOTA E' STATA INSERITA !", "INSERIMENTO NOTA", MessageBoxButtons.OK, MessageBoxIcon.Question)
                ' Reloading the grid and both lists after the insert lets a newly typed associate
                ' or group appear at once.
                AggiornaDatagridview1()
                D1.Value = DateTime.Now
                T2.Text = ""
                T1.Text = ""
                Cbo1.Text = ""
                Cbo2.Text = ""
                CaricaAssociato()
                CaricaGruppo()
                T1.Focus()
            End If

        End If


        If Cmd1.Text = "Aggiorna" Then

            res = MsgBox("VUOI AGGIORNARE QUESTA NOTA ? ", MsgBoxStyle.YesNo, "AGGIORNAMENTO NOTA")
            If res = vbNo Then Exit Sub
            If res = vbYes Then
                If T2.Text = "" Then
                    T2.Text = 0
                End If
                Dim riga1 As String = Replace(T1.Text.ToString, "'", "''")
                ' L1 holds the ID copied from the clicked row in DataGridView1_CellClick; LIKE
                ' with no wildcard in the value matches only that exact ID.
                Aggs = "Update DIARIO SET DATA='" & Data1 & "',NOTA='" & riga1 & "',ASSOCIATO='" & Replace(Cbo1.Text.ToString.ToUpper, "'", "''") & "',GRUPPO='" & Replace(Cbo2.Text.ToString.ToUpper, "'", "''") & "',IMPORTO='" & Replace(T2.Text.ToString, "'", "''") & "',AGG='" & Paperless_Agg & "' WHERE ID LIKE '" & L1.Text & "' ;"
                cnStr.Open()
                da = New OleDbDataAdapter(Aggs, cnStr)
                ds = New DataSet
                da.Fill(ds)
                cnStr.Close()
                MessageBox.Show("LA NOTA E' STATA AGGIORNATA !", "AGGIORNAMENTO NOTA ", MessageBoxButtons.OK, MessageBoxIcon.Question)
                ' The grid was already cleared by ResetDataGridView when the row was picked, so
                ' the change can be seen only after a menu item rebuilds the grid.
                Panel1.Visible = False
                Exit Sub
            End If
        End If

        If Cmd1.Text = "Elimina" Then

            '---------------------------------------elimina--------------------------------------
            res = MsgBox("VUOI ELIMINARE QUESTA NOTA ? ", MsgBoxStyle.YesNo, "ELIMINAZIONE NOTA")
            If res = vbNo Then Exit Sub
            If res = vbYes Then
                Dim riga1 As String = Replace(Cbo1.Text.ToString, "'", "''")
                ' Until a row is picked L1 holds no ID, and nothing is deleted.
                If Not IsNumeric(L1.Text) Then Exit Sub
                ' Int keeps the whole part of the numeric text, e.g. "42" gives 42, which is
                ' placed unquoted in the query.
                Elimina = "DELETE * FROM DIARIO WHERE ID LIKE " & Int(L1.Text)
                cnStr.Open()
                da = New OleDbDataAdapter(Elimina, cnStr)
                ds = New DataSet
                da.Fill(ds)
                MessageBox.Show("LA NOTA E' STATA ELIMINATA !", "ELIMINAZIONE NOTA", MessageBoxButtons.OK, MessageBoxIcon.Question)
                Panel1.Visible = False

                cnStr.Close()
            Else
            End If
        Else

        End If



    End Sub


    ''' <summary>
    ''' Insert mode puts the grid below the edit fields, so the notes already saved stay in view
    ''' while a new one is typed.
    ''' </summary>
    Private Sub InserisciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InserisciToolStripMenuItem.Click
        TabControl2.Visible = True
        TabControl2.SelectedTab = TabPage1
        DataGridView1.Visible = True
        Cmd1.Text = "Inserisci"
        Panel1.Visible = True
        AggiornaDatagridview1()

        DataGridView1.Location = New Point(DataGridView1.Location.X, 19)
        ' The X passed here is the current Y, which the line above set to 19, so the grid ends at
        ' (19, 284).
        DataGridView1.Location = New Point(DataGridView1.Location.Y, 284)
        DataGridView1.Height = 235
        CaricaAssociato()
        CaricaGruppo()
        D1.Value = DateTime.Now
        T2.Text = ""
        T1.Text = ""
        Cbo1.Text = ""
        Cbo2.Text = ""

        T1.Focus()
    End Sub

    Private Sub GestioneToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GestioneToolStripMenuItem.Click

    End Sub

    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter

    End Sub

    ''' <summary>
    ''' Repeats the status bar update from Diario_Load on each tick, using On Error instead of Try;
    ''' the release label is not touched here.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim addr As IPAddress
        On Error GoTo Err_Reload
        addr = Dns.GetHostByName(Dns.GetHostName.ToString).AddressList(0)
        ToolStripStatusLabel2.Text = "Indirizzo IP:  " & addr.ToString()
        Dns.GetHostEntry(addr.ToString())
        ToolStripStatusLabel3.Text = "Data corrente: " & Now.Date.ToString.Substring(0, 10)
        ToolStripStatusLabel4.Text = "Ora corrente: " & Now.TimeOfDay.ToString.Substring(0, 8)
        Exit Sub
Err_Reload:
        ToolStripStatusLabel2.Text = "Indirizzo IP:  127.0.0.1"
        ToolStripStatusLabel3.Text = "Data corrente: " & Now.Date.ToString.Substring(0, 10)
        ToolStripStatusLabel4.Text = "Ora corrente: " & Now.TimeOfDay.ToString.Substring(0, 8)
        Exit Sub
    End Sub


    ''' <summary>
    ''' Fill opens and closes the connection itself when it is closed, so no Open call is needed
    ''' here.
    ''' </summary>
    Private Sub AggiornaDatagridview1()
        DataGridView1.Refresh()
        Dim cnStr As OleDbConnection = New OleDbConnection(ConnString)
        Dim StrSql As String
        Dim da As OleDbDataAdapter
        Dim ds As DataSet

        StrSql = "SELECT * FROM DIARIO ORDER BY DATA DESC  "
        da = New OleDbDataAdapter(StrSql, cnStr)
        ds = New DataSet
        da.Fill(ds)
        DataGridView1.DataSource = ds.Tables(0)
        cnStr.Close()
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        ' Columns are addressed by position: 0 is the ID, hidden here, and 5 is the amount shown
        ' in currency format; DataGridView1_CellClick reads indexes 0 to 5 in the same order.
        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(5).DefaultCellStyle.Format = "C"
        DataGridView1.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    Private Sub T1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1.TextChanged

    End Sub

    ''' <summary>
    ''' Update mode pulls the grid up to (19, 45) and makes it 364 tall, so it covers the area below
    ''' the menu until a row is picked.
    ''' </summary>
    Private Sub ModificaToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ModificaToolStripMenuItem.Click
        TabControl2.Visible = True
        TabControl2.SelectedTab = TabPage1
        Cmd1.Text = "Aggiorna"
        DataGridView1.Visible = True
        Panel1.Visible = True
        AggiornaDatagridview1()

        DataGridView1.Location = New Point(DataGridView1.Location.X, 19)
        DataGridView1.Location = New Point(DataGridView1.Location.Y, 45)
        DataGridView1.Height = 364
        D1.Value = DateTime.Now
        T1.Text = ""
        T2.Text = ""
        Cbo1.Text = ""
        Cbo2.Text = ""

        T1.Focus()
    End Sub

    ''' <summary>
    ''' Delete mode changes only the height, so the grid stays at the position the last insert or
    ''' update setup gave it.
    ''' </summary>
    Private Sub EliminaToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles EliminaToolStripMenuItem.Click
        TabControl2.Visible = True
        TabControl2.SelectedTab = TabPage1
        Cmd1.Text = "Elimina"
        Panel1.Visible = True
        DataGridView1.Visible = True
        AggiornaDatagridview1()
        DataGridView1.Height = 364
        D1.Value = DateTime.Now
        T1.Text = ""
        T2.Text = ""
        Cbo1.Text = ""
        Cbo2.Text = ""

        T1.Focus()
    End Sub


    Private Sub CaricaAssociato()

        ' Both the edit combo and the search combo are cleared first, so repeated calls do not add
        ' duplicate names.
        Cbo1.Items.Clear()
        Cbo3.Items.Clear()

        Dim cnStr As OleDbConnection = New OleDbConnection(ConnString)
        Dim StrSql As String
        Dim da As OleDbCommand
        Dim rd As OleDbDataReader
        ' DISTINCT gives one entry per stored associate, sorted, for both Cbo1 and Cbo3.
        StrSql = "SELECT DISTINCT ASSOCIATO FROM DIARIO ORDER BY ASSOCIATO"
        da = New OleDbCommand(StrSql, cnStr)
        cnStr.Open()
        rd = da.ExecuteReader
        Do While rd.Read
            Cbo1.Items.Add(rd.Item("ASSOCIATO"))
            Cbo3.Items.Add(rd.Item("ASSOCIATO"))
        Loop

        rd.Close()
        cnStr.Close()

    End Sub

    ''' <summary>
    ''' Same pattern as CaricaAssociato for groups, filling the edit combo Cbo2 and the search combo
    ''' Cbo4.
    ''' </summary>
    Private Sub CaricaGruppo()

        Cbo2.Items.Clear()
        Cbo4.Items.Clear()
        Dim cnStr As OleDbConnection = New OleDbConnection(ConnString)
        Dim StrSql As String
        Dim da As OleDbCommand
        Dim rd As OleDbDataReader
        StrSql = "SELECT DISTINCT GRUPPO FROM DIARIO ORDER BY GRUPPO"
        da = New OleDbCommand(StrSql, cnStr)
        cnStr.Open()
        rd = da.ExecuteReader
        Do While rd.Read
            Cbo2.Items.Add(rd.Item("GRUPPO"))
            Cbo4.Items.Add(rd.Item("GRUPPO"))
        Loop

        rd.Close()
        cnStr.Close()
    End Sub

    ''' <summary>
    ''' Acts only in update and delete modes, where a row must be chosen before Cmd1 can work on it.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' Each failing step is skipped, e.g. CStr on a DBNull cell throws and that field keeps its
        ' old text while the rest are still copied.
        On Error Resume Next
        If Cmd1.Text = "Aggiorna" Or Cmd1.Text = "Elimina" Then
            ' The lists are refilled before their Text is set, so the copied associate and group
            ' appear among the items.
            CaricaAssociato()
            CaricaGruppo()
            Dim myRow As Integer = DataGridView1.CurrentRow.Index
            ' The hidden ID column is the key that Cmd1_Click uses for the update and the delete.
            L1.Text = CStr(DataGridView1(0, myRow).Value)
            ' The row's date is given to the DateTimePicker as its value.
            D1.Value = CDate(DataGridView1(1, myRow).Value)
            T1.Text = CStr(DataGridView1(2, myRow).Value)
            Cbo1.Text = CStr(DataGridView1(3, myRow).Value)
            Cbo2.Text = CStr(DataGridView1(4, myRow).Value)
            T2.Text = CStr(DataGridView1(5, myRow).Value)
            T1.Focus()
            ' Once the values are copied, the grid is emptied and hidden; the menu handlers
            ' rebuild it through AggiornaDatagridview1.
            ResetDataGridView()
        End If


    End Sub


    ''' <summary>
    ''' Clearing the columns and the DataSource drops the bound table entirely; the next bind
    ''' regenerates the columns from the query.
    ''' </summary>
    Private Sub ResetDataGridView()
        DataGridView1.CancelEdit()
        DataGridView1.Columns.Clear()
        DataGridView1.DataSource = Nothing
        DataGridView1.Visible = False
    End Sub


    Private Sub DataGridView1_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Reports always use Report1.rdlc. Its path is resolved against Application.StartupPath, the
    ''' executable's folder.
    ''' </summary>
    Private Sub ReportViewer1_Load(sender As Object, e As System.EventArgs) Handles ReportViewer1.Load
        ReportViewer1.Visible = True
        Dim cnStr As OleDbConnection = New OleDbConnection(ConnString)

        Dim adapt As OleDbDataAdapter
        Dim ds1 As DataSet
        Dim Paperless_Agg As String = DateTime.Now.ToShortDateString

        adapt = New OleDbDataAdapter("SELECT * from DIARIO ORDER BY DATA DESC ", cnStr)
        ' The DataSet name and the ReportDataSource name below must match the dataset name defined
        ' in Report1.rdlc, or the report finds no data.
        ds1 = New DataSet("DataSet1")

        adapt.Fill(ds1, "DIARIO")

        ReportViewer1.ProcessingMode = ProcessingMode.Local
        ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report1.rdlc"
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds1.Tables("DIARIO")))
        ReportViewer1.DocumentMapCollapsed = True
        ReportViewer1.LocalReport.DisplayName = "STAMPA"

        Dim ps1 As PageSettings = New PageSettings()
        ' Margins are in hundredths of an inch: 50 is half an inch at the top and 2 is 0.02 inch
        ' at the bottom.
        ps1.Margins.Top = 50
        ps1.Margins.Bottom = 2
        ps1.Margins.Left = 30
        ps1.Margins.Right = 10
        ps1.Landscape = True  'PAGINA ORIZZONTALE
        ' 850 by 1150 hundredths of an inch gives an 8.5 by 11.5 inch sheet, turned sideways by
        ' Landscape.
        Dim PaperSize As PaperSize = New PaperSize("A4", 850, 1150)
        ps1.PaperSize = PaperSize
        ReportViewer1.SetPageSettings(ps1)

        ReportViewer1.RefreshReport()

    End Sub


    ''' <summary>
    ''' Walks the control tree depth first, emptying each TextBox and descending into any control
    ''' with children; each container with children also blanks Cbo2.
    ''' </summary>
    Private Sub ClearTextBoxes(ctl As System.Windows.Forms.Control)
        Dim tb As TextBox = TryCast(ctl, TextBox)
        If tb IsNot Nothing Then
            tb.Text = String.Empty
        Else
            If ctl.Controls.Count > 0 Then
                For i As Integer = 0 To ctl.Controls.Count - 1
                    ClearTextBoxes(ctl.Controls(i))
                Next i
                Cbo2.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Under Italian settings "##,#0.00" turns "1234,5" into "1.234,50". Decimal.TryParse parses
    ''' with the current culture.
    ''' </summary>
    Private Sub T2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles T2.LostFocus
        ' quando esci dal campo T2 scrive in formato standard italiano 00.000,00 
        If Not T2.Text = "" Then
            Dim SaveImposta As Decimal
            ' If the text does not parse, e.g. "abc", it is left as typed and stored that way by
            ' Cmd1_Click.
            If Decimal.TryParse(T2.Text, SaveImposta) Then
                T2.Text = SaveImposta.ToString("##,#0.00")
            End If
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Turns a typed dot into a comma, so "12.5" entered at the keypad reads "12,5", the decimal
    ''' form that T2_LostFocus parses under Italian settings.
    ''' </summary>
    Private Sub T2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T2.KeyPress
        If e.KeyChar = "." Then
            e.KeyChar = ","
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Search by associate: Cbo4 is emptied so that only the associate list offers choices.
    ''' PerGruppoToolStripMenuItem is the same for groups.
    ''' </summary>
    Private Sub PerAssociazioneToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PerAssociazioneToolStripMenuItem.Click
        Panel2.Visible = True
        TabControl2.Visible = False
        Panel1.Visible = False
        ReportViewer1.RefreshReport()
        Cbo3.Text = ""
        Cbo4.Text = ""
        Cbo4.Items.Clear()
        CaricaAssociato()
        Cbo3.Focus()
    End Sub

    Private Sub RicercaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RicercaToolStripMenuItem.Click

    End Sub


    ''' <summary>
    ''' Closes the search panel and clears both search picks without loading a report.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        Cbo3.Text = ""
        Cbo4.Text = ""
        Panel2.Visible = False
    End Sub

    ''' <summary>
    ''' CaricaGruppo refills only Cbo2 and Cbo4, so after Cbo3 is emptied here it stays empty and
    ''' only groups can be picked.
    ''' </summary>
    Private Sub PerGruppoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerGruppoToolStripMenuItem.Click
        Panel2.Visible = True
        TabControl2.Visible = False
        Panel1.Visible = False
        ReportViewer1.RefreshReport()
        Cbo3.Text = ""
        Cbo4.Text = ""
        Cbo3.Items.Clear()
        CaricaGruppo()
        Cbo4.Focus()

    End Sub

    ''' <summary>
    ''' A blank selection loads nothing, so blanking the combo in the menu handlers leaves the
    ''' report as it is.
    ''' </summary>
    Private Sub Cbo3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cbo3.SelectedIndexChanged
        If Not Cbo3.Text = "" Then
            TabControl2.Visible = True
            TabControl2.SelectedTab = TabPage2

            ReportViewer1.Visible = True
            Dim cnStr As OleDbConnection = New OleDbConnection(ConnString)
            Dim adapt As OleDbDataAdapter
            Dim ds1 As DataSet
            Dim Paperless_Agg As String = DateTime.Now.ToShortDateString
            Dim riga3 As String = Replace(Cbo3.Text.ToString, "'", "''")
            ' The value has no wildcard, so LIKE keeps only rows whose associate equals the picked
            ' name.
            adapt = New OleDbDataAdapter("SELECT * from DIARIO WHERE ASSOCIATO LIKE '" & riga3 & "' ORDER BY DATA DESC ", cnStr)
            ds1 = New DataSet("DataSet1")
            adapt.Fill(ds1, "DIARIO")
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report1.rdlc"
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds1.Tables("DIARIO")))
            ReportViewer1.DocumentMapCollapsed = True
            ReportViewer1.LocalReport.DisplayName = "STAMPA"

            Dim ps1 As PageSettings = New PageSettings()
            ps1.Margins.Top = 50
            ps1.Margins.Bottom = 2
            ps1.Margins.Left = 30
            ps1.Margins.Right = 10
            ps1.Landscape = True  'PAGINA ORIZZONTALE
            Dim PaperSize As PaperSize = New PaperSize("A4", 850, 1150)
            ps1.PaperSize = PaperSize
            ReportViewer1.SetPageSettings(ps1)

            ReportViewer1.RefreshReport()
            ' Panel2 stays visible until the filtered report is in place, so TabPage2_Enter, which
            ' loads the full table only while Panel2 is hidden, does not replace it if it runs
            ' during the tab switch.
            Panel2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Group counterpart of Cbo3_SelectedIndexChanged, filtering DIARIO on GRUPPO with the same
    ''' report and page setup.
    ''' </summary>
    Private Sub Cbo4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo4.SelectedIndexChanged
        If Not Cbo4.Text = "" Then
            TabControl2.Visible = True
            TabControl2.SelectedTab = TabPage2
            ReportViewer1.Visible = True
            Dim cnStr As OleDbConnection = New OleDbConnection(ConnString)

            Dim adapt As OleDbDataAdapter
            Dim ds1 As DataSet
            Dim Paperless_Agg As String = DateTime.Now.ToShortDateString
            Dim riga4 As String = Replace(Cbo4.Text.ToString, "'", "''")
            adapt = New OleDbDataAdapter("SELECT * from DIARIO WHERE GRUPPO LIKE '" & riga4 & "' ORDER BY DATA DESC ", cnStr)
            ds1 = New DataSet("DataSet1")
            adapt.Fill(ds1, "DIARIO")
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report1.rdlc"
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds1.Tables("DIARIO")))
            ReportViewer1.DocumentMapCollapsed = True
            ReportViewer1.LocalReport.DisplayName = "STAMPA"

            Dim ps1 As PageSettings = New PageSettings()
            ps1.Margins.Top = 50
            ps1.Margins.Bottom = 2
            ps1.Margins.Left = 30
            ps1.Margins.Right = 10
            ps1.Landscape = True  'PAGINA ORIZZONTALE
            Dim PaperSize As PaperSize = New PaperSize("A4", 850, 1150)
            ps1.PaperSize = PaperSize
            ReportViewer1.SetPageSettings(ps1)

            ReportViewer1.RefreshReport()
            Panel2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the whole table when the report tab is entered while no search is pending; the Panel2
    ''' check leaves a search in progress alone.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        If Panel2.Visible = False Then

            ReportViewer1.Visible = True
            ReportViewer1.RefreshReport()
            Dim cnStr As OleDbConnection = New OleDbConnection(ConnString)
            Dim adapt As OleDbDataAdapter
            Dim ds1 As DataSet
            Dim Paperless_Agg As String = DateTime.Now.ToShortDateString
            adapt = New OleDbDataAdapter("SELECT * from DIARIO ORDER BY DATA DESC ", cnStr)
            ds1 = New DataSet("DataSet1")
            adapt.Fill(ds1, "DIARIO")
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report1.rdlc"
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds1.Tables("DIARIO")))
            ReportViewer1.DocumentMapCollapsed = True
            ReportViewer1.LocalReport.DisplayName = "STAMPA"

            Dim ps1 As PageSettings = New PageSettings()
            ps1.Margins.Top = 50
            ps1.Margins.Bottom = 2
            ps1.Margins.Left = 30
            ps1.Margins.Right = 10
            ps1.Landscape = True  'PAGINA ORIZZONTALE
            Dim PaperSize As PaperSize = New PaperSize("A4", 850, 1150)
            ps1.PaperSize = PaperSize
            ReportViewer1.SetPageSettings(ps1)

            ReportViewer1.RefreshReport()
        End If
    End Sub


    Private Sub ContattoVuiaEmailTorroriogmailcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContattoVuiaEmailTorroriogmailcomToolStripMenuItem.Click

    End Sub
End Class
