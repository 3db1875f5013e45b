Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the query tabs and selects TabPage8; the page's fields are reset by TabPage8_Enter,
    ''' not here.
    ''' </summary>
    Private Sub InterrogazioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterrogazioniToolStripMenuItem.Click
        TabControl2.Visible = True
        TabControl2.SelectedTab = TabPage8
    End Sub

    ''' <summary>
    ''' True while the focus is inside the page. Mono raises a TabPage's Enter again at every focus
    ''' change between its controls; the page is reset only when the focus comes in from outside.
    ''' </summary>
    Dim DentroTabPage1, DentroTabPage3, DentroTabPage7, DentroTabPage8 As Boolean

    ''' <summary>
    ''' Each Leave clears its page's flag, so the next Enter is taken as coming from outside and may
    ''' reset the page again.
    ''' </summary>
    Private Sub TabPage1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Leave
        DentroTabPage1 = False
    End Sub

    Private Sub TabPage3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Leave
        DentroTabPage3 = False
    End Sub

    Private Sub TabPage7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage7.Leave
        DentroTabPage7 = False
    End Sub

    Private Sub TabPage8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage8.Leave
        DentroTabPage8 = False
    End Sub

    Private Sub TabPage8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage8.Enter
        ' Without this guard, moving the focus from C41 to Cbo25 would raise Enter again and wipe
        ' the subject just chosen.
        If DentroTabPage8 Then Exit Sub
        DentroTabPage8 = True
        ' Unchecking raises C41_CheckedChanged and C42_CheckedChanged, but both act only on a True
        ' state, so nothing is loaded during the reset.
        C41.Checked = False
        C42.Checked = False
        Cbo25.Items.Clear()
        Cbo25.Text = ""
        L51.Text = ""
        DataGridView8.DataSource = Nothing
    End Sub

    Private Sub TabPage8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8.Click

    End Sub

    Private Sub DataGridView8_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView8.CellContentClick

    End Sub

    Private Sub C41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C41.CheckedChanged
        ' Persons: Cbo25 is filled by CaricaSoggetto.
        If C41.Checked = True Then
            ' Unchecking C42 keeps one kind of subject at a time; C42's handler then sees False
            ' and loads nothing, so only CaricaSoggetto fills Cbo25.
            C42.Checked = False
            Call CaricaSoggetto()
        End If
    End Sub

    Private Sub C42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C42.CheckedChanged
        ' Companies: Cbo25 is filled by CaricaSoggettoSocieta.
        If C42.Checked = True Then
            ' Same exclusion as in C41_CheckedChanged, the other way round.
            C41.Checked = False
            Call CaricaSoggettoSocieta()
        End If
    End Sub

    ''' <summary>
    ''' Puts the chosen subject's ID in L51 and shows its position in DataGridView8, in the columns
    ''' of the Interroga table: its CNS card, its Cassetto Fiscale expiry, its Depositario row and
    ''' the companies it represents (for a company, its own name and CARICA).
    ''' </summary>
    Private Sub Cbo25_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo25.SelectedIndexChanged
        ' With no text there is no name to look up, so nothing is queried and L51 and the grid
        ' keep their values.
        If Cbo25.Text = "" Then Exit Sub
        Dim Conn As New OleDbConnection(ConnString)
        Dim Cmd As OleDbCommand
        Dim Dr As OleDbDataReader
        Dim Sql As String
        Dim Da As OleDbDataAdapter
        Dim Ds As DataSet

        ' C42 picks the company tables; with C41 or with neither box checked the person tables are
        ' used.
        If C42.Checked = True Then
            Cmd = New OleDbCommand("SELECT ID FROM ANAGRAFES WHERE DENOMINAZIONE LIKE ?", Conn)
            ' For a company, SOCIETA and NOMINA come from the same ANAGRAFES row X, and only
            ' DEPOSITARIO rows of TIPO 'S' are joined; CSTR turns the ID into text to compare with
            ' ID_SOGG. The LEFT JOINs keep the subject even with no card, cassetto or depositario
            ' row, giving nulls in those columns.
            Sql = "SELECT X.DENOMINAZIONE AS SOGGETTO, C.NCARTA, C.SCADENZA, F.SCADENZA AS CASSETTO, D.DAL AS DEPOSITARIO_DAL, D.AL AS DEPOSITARIO_AL, D.CESSATO, X.DENOMINAZIONE AS SOCIETA, X.CARICA AS NOMINA, X.CODICE AS CODICE_FISCALE " &
                "FROM (((ANAGRAFES AS X LEFT JOIN CARTA AS C ON (X.ID = C.ID_SOGGETTO AND X.DENOMINAZIONE = C.NOMINATIVO)) " &
                "LEFT JOIN CASSETTOFISCALE AS F ON (X.ID = F.ID_SOGGETTO AND X.DENOMINAZIONE = F.DENOMINAZIONE)) " &
                "LEFT JOIN (SELECT * FROM DEPOSITARIO WHERE TIPO = 'S') AS D ON CSTR(X.ID) = D.ID_SOGG) " &
                "WHERE X.ID LIKE ?"
        Else
            Cmd = New OleDbCommand("SELECT ID FROM ANAGRAFEP WHERE COGNOME LIKE ?", Conn)
            ' Only DEPOSITARIO rows of TIPO 'P' are joined, and a person gets one row per
            ' ANAGRAFES row whose ID_PERS is its ID. The joins multiply: 2 CARTA rows and 3 such
            ' companies give 2 × 3 = 6 grid rows.
            Sql = "SELECT X.COGNOME AS SOGGETTO, C.NCARTA, C.SCADENZA, F.SCADENZA AS CASSETTO, D.DAL AS DEPOSITARIO_DAL, D.AL AS DEPOSITARIO_AL, D.CESSATO, S.DENOMINAZIONE AS SOCIETA, S.CARICA AS NOMINA, X.CODICE AS CODICE_FISCALE " &
                "FROM ((((ANAGRAFEP AS X LEFT JOIN CARTA AS C ON (X.ID = C.ID_SOGGETTO AND X.COGNOME = C.NOMINATIVO)) " &
                "LEFT JOIN CASSETTOFISCALE AS F ON (X.ID = F.ID_SOGGETTO AND X.COGNOME = F.DENOMINAZIONE)) " &
                "LEFT JOIN (SELECT * FROM DEPOSITARIO WHERE TIPO = 'P') AS D ON CSTR(X.ID) = D.ID_SOGG) " &
                "LEFT JOIN ANAGRAFES AS S ON CSTR(X.ID) = S.ID_PERS) " &
                "WHERE X.ID LIKE ?"
        End If
        ' The first subject with that surname or name gives the ID.
        Cmd.Parameters.AddWithValue("?", Cbo25.Text)
        ' One connection serves both the ID lookup and the grid query, and is closed after the
        ' fill.
        Conn.Open()
        Dr = Cmd.ExecuteReader
        Dr.Read()
        ' The trimmed ID in L51 becomes the parameter of the second query, so the grid shows only
        ' that subject.
        L51.Text = Dr(0).ToString.Trim
        ' Closing the reader first frees the connection for the adapter's query.
        Dr.Close()

        Da = New OleDbDataAdapter(Sql, Conn)
        Da.SelectCommand.Parameters.AddWithValue("?", L51.Text)
        Ds = New DataSet
        Da.Fill(Ds)
        ' Fill with no table name puts the rows in Tables(0), named "Table".
        DataGridView8.DataSource = Ds.Tables(0)
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Shows the registry rows chosen by one of C34 to C37 in ReportViewer5.
    ''' </summary>
    Private Sub StampaAnagrafe(ByVal Sql As String, ByVal Tabella As String)
        ReportViewer5.Visible = True
        Dim cnx As New OleDbConnection(ConnString)
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        da = New OleDbDataAdapter(Sql, cnx)
        ' The table is filled under the name in Tabella, so ds.Tables(Tabella) finds it, and
        ' "DataSet1" is the name the report's data source is given.
        ds = New DataSet("DataSet1")
        da.Fill(ds, Tabella)
        ReportViewer5.ProcessingMode = ProcessingMode.Local
        ' The report file follows from Tabella, e.g. "ANAGRAFEP" gives StartupPath &
        ' "\ReportANAGRAFEP.rdlc".
        ReportViewer5.LocalReport.ReportPath = Application.StartupPath & "\Report" & Tabella & ".rdlc"
        ' Clearing first leaves the last chosen list as the only data source.
        ReportViewer5.LocalReport.DataSources.Clear()
        ReportViewer5.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(Tabella)))
        ReportViewer5.DocumentMapCollapsed = True
        ReportViewer5.LocalReport.DisplayName = "STAMPA"
        ReportViewer5.RefreshReport()
    End Sub

    Private Sub C34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C34.CheckedChanged
        ' The other boxes are unchecked before StampaAnagrafe runs: each of their handlers hides
        ' ReportViewer5, and StampaAnagrafe makes it visible again last. In reverse order, a
        ' switch from C35 to C34 would leave the viewer hidden.
        If C34.Checked = True Then
            C35.Checked = False
            C36.Checked = False
            C37.Checked = False
            C38.Checked = False
            C39.Checked = False
            C40.Checked = False
            ' Persons with GESTITO 'S', in surname order; LIKE with no wildcard matches the whole
            ' value only.
            StampaAnagrafe("SELECT * FROM ANAGRAFEP WHERE GESTITO LIKE 'S' ORDER BY COGNOME", "ANAGRAFEP")
        End If
        ' Unchecking the box itself, by hand or from another box's handler, hides the report.
        If C34.Checked = False Then
            ReportViewer5.Visible = False
        End If
    End Sub

    Private Sub C35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C35.CheckedChanged
        If C35.Checked = True Then
            C34.Checked = False
            C36.Checked = False
            C37.Checked = False
            C38.Checked = False
            C39.Checked = False
            C40.Checked = False
            ' Same as C34_CheckedChanged, for persons with GESTITO 'N'.
            StampaAnagrafe("SELECT * FROM ANAGRAFEP WHERE GESTITO LIKE 'N' ORDER BY COGNOME", "ANAGRAFEP")
        End If
        If C35.Checked = False Then
            ReportViewer5.Visible = False
        End If
    End Sub

    Private Sub C36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C36.CheckedChanged
        If C36.Checked = True Then
            C34.Checked = False
            C35.Checked = False
            C37.Checked = False
            C38.Checked = False
            C39.Checked = False
            C40.Checked = False
            ' Companies with GESTITO 'S', in DENOMINAZIONE order.
            StampaAnagrafe("SELECT * FROM ANAGRAFES WHERE GESTITO LIKE 'S' ORDER BY DENOMINAZIONE", "ANAGRAFES")
        End If
        If C36.Checked = False Then
            ReportViewer5.Visible = False
        End If
    End Sub

    Private Sub C37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C37.CheckedChanged
        If C37.Checked = True Then
            C34.Checked = False
            C35.Checked = False
            C36.Checked = False
            C38.Checked = False
            C39.Checked = False
            C40.Checked = False
            ' Companies with GESTITO 'N', in DENOMINAZIONE order.
            StampaAnagrafe("SELECT * FROM ANAGRAFES WHERE GESTITO LIKE 'N' ORDER BY DENOMINAZIONE", "ANAGRAFES")
        End If
        If C37.Checked = False Then
            ReportViewer5.Visible = False
        End If
    End Sub

End Class
