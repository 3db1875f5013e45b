' Manages person and company records in an Access-style database through OleDb, driven by controls
' on Form1. Cmd5's caption picks insert, update or delete on ANAGRAFEP, and the person fields it
' sends are filled from a clicked row of DataGridView5 or DataGridView6. Cbo10, shown by C40,
' chooses whether a DataGridView5 click loads the person panel (Panel5) or the company panel
' (Panel6, gated by Cmd6). The helpers further down fill the company combo boxes with distinct
' values from ANAGRAFES and compute the next numeric company ID. Each database routine opens its
' own connection from ConnString and closes it before returning.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.EventArgs
Imports System.Exception
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the action named by Cmd5's caption ("Inserisci", "Aggiorna" or "Elimina") on the person
    ''' fields. The same required-field test guards all three, so even a delete needs L23, T6, Cbo16
    ''' and T2 filled. Any other caption does nothing after that test.
    ''' </summary>
    Private Sub Cmd5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd5.Click
        Dim cn As New OleDbConnection(ConnString)
        Dim Sql, Sql2, Sql1, Scelta, Scelta1, Scelta2, Scelta3, data As String
        Dim dr As OleDbDataReader
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim ds As DataSet
        Dim dt As DataTable
        Dim dbxls, sDate, sTime, CAAP As String
        Dim i As Integer
        Dim dar As OleDbDataAdapter
        data = DateTime.Now.ToShortDateString

        ' The duplicate check runs only when inserting with a value in T2, and it runs before the
        ' required-field test.
        If T2.Text <> "" And Cmd5.Text = "Inserisci" Then ErroreDuplicazionePersona()
        If L23.Text = "" Or T6.Text = "" Or Cbo16.Text = "" Or T2.Text = "" Then
            MsgBox("ERRORE- ALCUNI CAMPI NON SONO STATI INSERITI ! ", MsgBoxStyle.Exclamation, "ERRORE.........")
            Exit Sub
        Else

        End If

        ' NUOVO SOGGETTO
        If Cmd5.Text = "Inserisci" And L24.Text = "P" Then
            ' Inserting also needs L24 to be "P". With any other type, this branch and the update
            ' branch are both skipped, so nothing is written.
            Scelta = MsgBox("VUOI INSERIRE QUESTO SOGGETTO? ", MsgBoxStyle.YesNo, "INSERIMENTO SOGGETTO")
            If Scelta = vbNo Then Exit Sub
            If Scelta = vbYes Then
                If T2.Text <> "" And Cmd5.Text = "Inserisci" Then
                    ' An incomplete date mask is replaced by the placeholder, so a partially typed
                    ' date is never stored.
                    If Not M6.MaskCompleted Then
                        M6.Text = "00/00/0000"
                    End If
                    Dim Scrittura1 As String
                    Scrittura1 = T6.Text.ToString
                    Dim Scrittura2 As String
                    Scrittura2 = T1.Text.ToString
                    Dim Scrittura4 As String
                    Scrittura4 = Cbo11.Text.ToString
                    ' OleDb matches "?" markers by position, not by name. The 15 AddWithValue
                    ' calls below must therefore stay in the same order as this column list, from
                    ' ID through AGG.
                    Sql = "INSERT INTO ANAGRAFEP (ID,COGNOME,RESIDENZA,CITTA,PR,CAP,CODICE,PARTITA,DAL,CCIAA,REA,GESTITO,NOTE1,TIPO,AGG) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?);"
                    ' The Finally block closes the connection even if the insert fails. The
                    ' exception still propagates, so the success message and the form reset are
                    ' skipped.
                    Try
                    cn.Open()
                    da = New OleDbDataAdapter(Sql, cn)
                    With da.SelectCommand.Parameters
                        .AddWithValue("?", L23.Text)
                        .AddWithValue("?", Scrittura1)
                        .AddWithValue("?", Scrittura2)
                        .AddWithValue("?", Scrittura4)
                        .AddWithValue("?", Cbo13.Text)
                        .AddWithValue("?", Cbo14.Text)
                        .AddWithValue("?", T2.Text)
                        .AddWithValue("?", T3.Text)
                        .AddWithValue("?", M6.Text)
                        .AddWithValue("?", Cbo15.Text)
                        .AddWithValue("?", T4.Text)
                        .AddWithValue("?", Cbo16.Text)
                        .AddWithValue("?", T5.Text)
                        .AddWithValue("?", L24.Text)
                        .AddWithValue("?", data)
                    End With
                    ds = New DataSet
                    ' Fill is what sends the INSERT to the database. The DataSet receives no rows
                    ' and is not read afterwards.
                    da.Fill(ds)
                    Finally
                        cn.Close()
                    End Try
                    MessageBox.Show("IL SOGGETTO E' STATO INSERITO !", "Inserimento  CNS", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    OperazioneAnagraficaP()
                    ProgressivoAnagrafeP()
                    ' This reset also empties L24. The next line sets it back to "P" so that the
                    ' following "Inserisci" passes the type test again. M7 is set to today's short
                    ' date.
                    T6.Text = "" : T1.Text = "" : Cbo11.Text = "" : Cbo13.Text = "" : Cbo14.Text = "" : T2.Text = "" : T3.Text = "" : M6.Text = "00/00/0000" : Cbo15.Text = "" : T4.Text = "" : Cbo16.Text = "" : L24.Text = "" : M7.Text = data
                    L24.Text = "P"
                    T6.Focus()
                    Exit Sub
                End If
            End If
        End If

        ' AGGIORNAMENTO SOGGETTO
        If Cmd5.Text = "Aggiorna" And L24.Text = "P" Then
            Scelta = MsgBox("VUOI AGGIORNARE QUESTO SOGGETTO ? ", MsgBoxStyle.YesNo, "AGGIORNAMENTO SOGGETTO")
            If Scelta = vbNo Then Exit Sub
            If Scelta = vbYes Then
                If Not M6.MaskCompleted Then
                    M6.Text = "00/00/0000"
                End If
                Dim Scrittura1 As String
                Scrittura1 = T6.Text.ToString
                Dim Scrittura2 As String
                Scrittura2 = T1.Text.ToString
                Dim Scrittura4 As String
                Scrittura4 = Cbo11.Text.ToString
                ' ID is built into the text with Int(L23.Text) instead of being passed as a
                ' parameter. A non-numeric L23 therefore raises an error before the connection
                ' opens. With L23 = "42", the SQL contains ID= '42' and WHERE ID like '42'; LIKE
                ' without wildcards matches only "42". That leaves 14 markers, matching the 14
                ' parameters added below.
                Sql = "UPDATE ANAGRAFEP SET  ID= '" & Int(L23.Text) & "',COGNOME=?,RESIDENZA=?,CITTA=?,PR=?, CAP=?, CODICE=?,PARTITA=?, " & "DAL= ?, CCIAA=?, REA=?, GESTITO=?, NOTE1=?,TIPO=?, AGG=?   WHERE ID like '" & Int(L23.Text) & "' ;"
                cn.Open()
                da = New OleDbDataAdapter(Sql, cn)
                With da.SelectCommand.Parameters
                    .AddWithValue("?", Scrittura1)
                    .AddWithValue("?", Scrittura2)
                    .AddWithValue("?", Scrittura4)
                    .AddWithValue("?", Cbo13.Text)
                    .AddWithValue("?", Cbo14.Text)
                    .AddWithValue("?", T2.Text)
                    .AddWithValue("?", T3.Text)
                    .AddWithValue("?", M6.Text)
                    .AddWithValue("?", Cbo15.Text)
                    .AddWithValue("?", T4.Text)
                    .AddWithValue("?", Cbo16.Text)
                    .AddWithValue("?", T5.Text)
                    .AddWithValue("?", L24.Text)
                    .AddWithValue("?", data)
                End With
                ds = New DataSet
                ' Fill sends the UPDATE, and the DataSet stays empty.
                da.Fill(ds)
                MessageBox.Show("IL SOGGETTO E' STATO AGGIORNATO  !", "AGGIORNAMENTO SOGGETTO", MessageBoxButtons.OK, MessageBoxIcon.Question)
                cn.Close()
                OperazioneAnagraficaP()
                ' Same reset as after an insert, except that M6 keeps its value. No new
                ' progressive is requested, because the record kept its ID.
                T6.Text = "" : T1.Text = "" : Cbo11.Text = "" : Cbo13.Text = "" : Cbo14.Text = "" : T2.Text = "" : T3.Text = "" : Cbo15.Text = "" : T4.Text = "" : Cbo16.Text = "" : L24.Text = "" : M7.Text = data
                L24.Text = "P"
                T6.Focus()
                Exit Sub
            End If
        End If

        'ELIMINAZIONE SOGGETTO
        If Cmd5.Text = "Elimina" Then
            Scelta = MsgBox("VUOI ELIMINARE QUESTO SOGGETTO ? ", MsgBoxStyle.YesNo, "ELIMINAZIONE SOGGETTO")
            If Scelta = vbNo Then Exit Sub
            If Scelta = vbYes Then
                ' Delete does not test L24. With L23 = "42", the statement ends WHERE ID LIKE 42,
                ' with the number left unquoted.
                Sql = "DELETE * FROM ANAGRAFEP  WHERE ID LIKE " & Int(L23.Text)
                cn.Open()
                da = New OleDbDataAdapter(Sql, cn)
                ds = New DataSet
                da.Fill(ds)
                MessageBox.Show("IL SOGGETTO E' STATO ELIMINATO !", "ELIMINAZIONE SOGGETTO", MessageBoxButtons.OK, MessageBoxIcon.Question)
                Panel5.Visible = False
                ' If C40 was checked, unchecking it raises C40_CheckedChanged. That handler hides
                ' Cbo10 and the grid and clears the combo and text values.
                C40.Checked = False
                cn.Close()
                Exit Sub
            End If
        End If
    End Sub

    Private Sub TabPage7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage7.Enter
        ' DentroTabPage7 is set to True and is never cleared in this code, so the reset below runs
        ' only on the first entry to the tab.
        If DentroTabPage7 Then Exit Sub
        DentroTabPage7 = True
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
        ReportViewer5.Visible = False
    End Sub

    ''' <summary>
    ''' Copies the clicked DataGridView5 row into the person panel or the company panel, as selected
    ''' by Cbo10, then unbinds and hides the grid.
    ''' </summary>
    Private Sub DataGridView5_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellClick
        ' Every failing line is skipped and execution continues. An empty cell gives an empty
        ' field, and the date fields and L24 keep their defaults when their cell cannot be assigned.
        On Error Resume Next
        Dim c, Sql1 As String
        Dim i, x As Integer
        Dim data1, sDate, Elenco, sDate1, sTime, T_Proc As String
        Dim GIORNATA As Date = Date.Now
        Dim OraPros As Date
        ' Each branch acts only under its own subject type in Cbo10, in update or delete mode.
        If (Cmd5.Text = "Aggiorna" Or Cmd5.Text = ("Elimina")) And Cbo10.Text = "P" Then
            ' ***************  PERSONA
            CaricaCitta()
            CaricaPR()
            CaricaCAP()
            CaricaCCIAA()

            'GESTITO
            Cbo16.Items.Clear()
            ' Clearing the list first keeps "S" and "N" from piling up on repeated clicks.
            Cbo16.Items.Add("S")
            Cbo16.Items.Add("N")
            'TIPO
            L24.Text = "P"
            'DATA ASSUNZIONE
            sDate = GIORNATA.ToShortDateString
            M7.Text = sDate
            M6.Text = "00/00/0000"
            ' If there is no current row, this assignment fails and i stays 0, so the first row's
            ' cells are read.
            i = DataGridView5.CurrentRow.Index
            ' Cells are read by position. Columns 0 to 14 must follow the ANAGRAFEP order used by
            ' the INSERT: ID, COGNOME, RESIDENZA, CITTA, PR, CAP, CODICE, PARTITA, DAL, CCIAA,
            ' REA, GESTITO, NOTE1, TIPO, AGG.
            L23.Text = DataGridView5.Item(0, i).Value & ""
            T6.Text = DataGridView5.Item(1, i).Value & ""
            T1.Text = DataGridView5.Item(2, i).Value & ""
            Cbo11.Text = DataGridView5.Item(3, i).Value & ""
            Cbo13.Text = DataGridView5.Item(4, i).Value & ""
            Cbo14.Text = DataGridView5.Item(5, i).Value & ""
            T2.Text = DataGridView5.Item(6, i).Value & ""
            T3.Text = DataGridView5.Item(7, i).Value & ""
            M6.Text = DataGridView5.Item(8, i).Value
            Cbo15.Text = DataGridView5.Item(9, i).Value & ""
            T4.Text = DataGridView5.Item(10, i).Value & ""
            Cbo16.Text = DataGridView5.Item(11, i).Value & ""
            T5.Text = DataGridView5.Item(12, i).Value & ""
            L24.Text = DataGridView5.Item(13, i).Value
            M7.Text = DataGridView5.Item(14, i).Value
            Panel6.Visible = False
            Panel5.Visible = True
            DataGridView5.CancelEdit()
            ' Removing the columns and the data source means the grid has to be bound again before
            ' another row can be picked.
            DataGridView5.Columns.Clear()
            DataGridView5.DataSource = Nothing
            DataGridView5.Visible = False
            T6.Focus()
        End If

        ' ********************** SOCIETA
        If (Cmd6.Text = "Aggiorna" Or Cmd6.Text = ("Elimina")) And Cbo10.Text = "S" Then
            ' These calls rebuild the company combo lists from distinct database values before the
            ' row's own values are written into them.
            CaricaCAPS()
            CaricaCITTAS()
            CCIAAS()
            CaricaPRS()
            CARICAS()
            TIPO()
            Amministratores()
            'GESTITO
            Cbo24.Items.Clear()
            Cbo24.Items.Add("S")
            Cbo24.Items.Add("N")

            'DATA ASSUNZIONE
            sDate = GIORNATA.ToShortDateString
            M8.Text = "00/00/0000"
            M9.Text = "00/00/0000"
            M11.Text = "00/00/0000"

            M10.Text = sDate

            i = DataGridView5.CurrentRow.Index
            ' Columns 0 to 20 are mapped by position onto the company fields, so the grid's column
            ' order must match this sequence.
            L25.Text = DataGridView5.Item(0, i).Value & ""
            T7.Text = DataGridView5.Item(1, i).Value & ""
            T8.Text = DataGridView5.Item(2, i).Value & ""
            Cbo17.Text = DataGridView5.Item(3, i).Value & ""
            Cbo18.Text = DataGridView5.Item(4, i).Value & ""
            Cbo19.Text = DataGridView5.Item(5, i).Value & ""
            T9.Text = DataGridView5.Item(6, i).Value & ""
            T10.Text = DataGridView5.Item(7, i).Value & ""
            M8.Text = DataGridView5.Item(8, i).Value
            Cbo20.Text = DataGridView5.Item(9, i).Value & ""
            T11.Text = DataGridView5.Item(10, i).Value & ""
            T12.Text = DataGridView5.Item(11, i).Value & ""
            Cbo21.Text = DataGridView5.Item(12, i).Value & ""
            Cbo22.Text = DataGridView5.Item(13, i).Value & ""
            Cbo23.Text = DataGridView5.Item(14, i).Value & ""
            M9.Text = DataGridView5.Item(15, i).Value
            L26.Text = DataGridView5.Item(16, i).Value & ""
            Cbo24.Text = DataGridView5.Item(17, i).Value & ""
            M11.Text = DataGridView5.Item(18, i).Value
            T13.Text = DataGridView5.Item(19, i).Value & ""
            M10.Text = DataGridView5.Item(20, i).Value
            ' Only Panel6 is shown. Panel5 keeps whatever visibility it already had.
            Panel6.Visible = True
            DataGridView5.CancelEdit()
            DataGridView5.Columns.Clear()
            DataGridView5.DataSource = Nothing
            DataGridView5.Visible = False
            T7.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Person loader for DataGridView6. Unlike the DataGridView5 version, it does not test Cbo10
    ''' and it leaves the grid bound and visible. Its column mapping is the same 0 to 14 order.
    ''' </summary>
    Private Sub DataGridView6_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView6.CellClick

        On Error Resume Next
        If Cmd5.Text = "Aggiorna" Or Cmd5.Text = ("Elimina") Then
            ' ***************  PERSONA
            CaricaCitta()
            CaricaPR()
            CaricaCAP()
            CaricaCCIAA()
            'GESTITO
            Cbo16.Items.Clear()
            Cbo16.Items.Add("S")
            Cbo16.Items.Add("N")
            'TIPO
            L24.Text = "P"
            'DATA ASSUNZIONE
            Dim GIORNATA As Date = Date.Now
            Dim sDate, sDate1 As String
            Dim i As Integer
            sDate = GIORNATA.ToShortDateString
            M7.Text = sDate
            M6.Text = "00/00/0000"
            ' As in the DataGridView5 loader, a missing current row leaves i at 0 under On Error
            ' Resume Next.
            i = DataGridView6.CurrentRow.Index
            L23.Text = DataGridView6.Item(0, i).Value & ""
            T6.Text = DataGridView6.Item(1, i).Value & ""
            T1.Text = DataGridView6.Item(2, i).Value & ""
            Cbo11.Text = DataGridView6.Item(3, i).Value & ""
            Cbo13.Text = DataGridView6.Item(4, i).Value & ""
            Cbo14.Text = DataGridView6.Item(5, i).Value & ""
            T2.Text = DataGridView6.Item(6, i).Value & ""
            T3.Text = DataGridView6.Item(7, i).Value & ""
            M6.Text = DataGridView6.Item(8, i).Value
            Cbo15.Text = DataGridView6.Item(9, i).Value & ""
            T4.Text = DataGridView6.Item(10, i).Value & ""
            Cbo16.Text = DataGridView6.Item(11, i).Value & ""
            T5.Text = DataGridView6.Item(12, i).Value & ""
            L24.Text = DataGridView6.Item(13, i).Value
            M7.Text = DataGridView6.Item(14, i).Value
            T6.Focus()
        End If
    End Sub

    Private Sub C40_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C40.CheckedChanged
        ' Checking C40 unchecks the sibling boxes and hides every panel, so only Cbo10 is left to
        ' choose a record type.
        If C40.Checked = True Then    ' NUOVA PERSONA ANAGRAFICA
            Panel7.Visible = False
            C36.Checked = False
            C34.Checked = False
            C35.Checked = False
            C37.Checked = False
            C38.Checked = False
            C39.Checked = False
            Cbo10.Visible = True
            Panel5.Visible = False
            Panel6.Visible = False
            Panel7.Visible = False
            DataGridView5.Visible = False
            ' The list is rebuilt on each check. Choosing " " or "A" matches neither branch of
            ' DataGridView5_CellClick, so a grid click then loads nothing.
            Cbo10.Items.Clear()
            Cbo10.Text = ""
            Cbo10.Items.Add(" ")
            Cbo10.Items.Add("P")
            Cbo10.Items.Add("S")
            Cbo10.Items.Add("A")
        End If
        ' Unchecking hides the chooser and the grid and empties the form's fields through the two
        ' clearing helpers.
        If C40.Checked = False Then   ' VISUALIZZA  PERSONA ANAGRAFICA
            Panel5.Visible = False
            Cbo10.Visible = False
            Panel7.Visible = False
            DataGridView5.Visible = False
            CancellaValoriCombobox()
            CancellaValoriTextbox()
        End If
    End Sub

    ''' <summary>
    ''' Clears every company field, shows DataGridView6 and unchecks all the option boxes. If C40
    ''' was checked, unchecking it runs C40_CheckedChanged and clears the remaining values too.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        L25.Text = ""
        T7.Text = ""
        T8.Text = ""
        Cbo17.Text = ""
        Cbo18.Text = ""
        Cbo19.Text = ""
        T9.Text = ""
        T10.Text = ""
        Cbo20.Text = ""
        T11.Text = ""
        T12.Text = ""
        Cbo21.Text = ""
        Cbo22.Text = ""
        Cbo23.Text = ""
        L26.Text = ""
        Cbo24.Text = ""
        T13.Text = ""
        M8.Text = ""
        M9.Text = ""
        M11.Text = ""
        DataGridView6.Visible = True
        C36.Checked = False
        C34.Checked = False
        C35.Checked = False
        C37.Checked = False
        C38.Checked = False
        C39.Checked = False
        C40.Checked = False
        Cbo10.Visible = False
        Panel6.Visible = False
    End Sub

    ''' <summary>
    ''' Puts the next company ID into L25: the largest numeric ID in ANAGRAFES plus one.
    ''' </summary>
    Private Sub ProgressivoAnagrafeS()

        Dim sQuery As String
        Dim cn As New OleDbConnection(ConnString)
        Dim rs As OleDbDataReader
        Dim cmd As OleDbCommand
        cn.Open()
        ' CInt gives a numeric maximum instead of a text one. With IDs "3", "12" and "X7",
        ' IsNumeric drops "X7" and Max returns 12, where a text comparison would have picked "3".
        ' The aggregate always returns exactly one row, so a single Read is enough.
        sQuery = "SELECT  Max(Cint([ID])) AS  ID FROM ANAGRAFES WHERE Isnumeric(ID)"
        cmd = New OleDbCommand(sQuery, cn)
        rs = cmd.ExecuteReader()
        Dim Cognome As String
        rs.Read()
        L25.Text = rs(0).ToString.Trim
        ' On a table with no numeric IDs, Max yields NULL, ToString gives "", and Val("") + 1
        ' gives 1. From the example above, 12 + 1 gives 13.
        L25.Text = Val(L25.Text) + 1
        rs.Close()
        cn.Close()
    End Sub

    ''' <summary>
    ''' Each loader below first clears its combo, then adds the distinct non-null values of one
    ''' ANAGRAFES column in sorted order. The lists only offer values already stored, and repeated
    ''' calls do not create duplicates.
    ''' </summary>
    Private Sub CaricaCAPS()
        Cbo19.Items.Clear()
        Dim sQuery As String
        Dim cn As New OleDbConnection(ConnString)
        Dim rs As OleDbDataReader
        Dim cmd As OleDbCommand
        sQuery = "SELECT DISTINCT CAP FROM ANAGRAFES WHERE CAP IS NOT NULL ORDER BY CAP"
        cmd = New OleDbCommand(sQuery, cn)
        cn.Open()
        rs = cmd.ExecuteReader()
        Do While rs.Read()
            Cbo19.Items.Add(rs("CAP"))
        Loop
        rs.Close()
        cn.Close()
    End Sub

    Private Sub CaricaCITTAS()
        Cbo17.Items.Clear()
        Dim sQuery As String
        Dim cn As New OleDbConnection(ConnString)
        Dim rs As OleDbDataReader
        Dim cmd As OleDbCommand
        sQuery = "SELECT DISTINCT CITTA FROM ANAGRAFES WHERE CITTA IS NOT NULL ORDER BY CITTA"
        cmd = New OleDbCommand(sQuery, cn)
        cn.Open()
        rs = cmd.ExecuteReader()
        Do While rs.Read()
            Cbo17.Items.Add(rs("CITTA"))
        Loop
        rs.Close()
        cn.Close()
    End Sub

    Private Sub CaricaPRS()
        Cbo18.Items.Clear()
        Dim sQuery As String
        Dim cn As New OleDbConnection(ConnString)
        Dim rs As OleDbDataReader
        Dim cmd As OleDbCommand
        sQuery = "SELECT DISTINCT PR FROM ANAGRAFES WHERE PR IS NOT NULL ORDER BY PR"
        cmd = New OleDbCommand(sQuery, cn)
        cn.Open()
        rs = cmd.ExecuteReader()
        Do While rs.Read()
            Cbo18.Items.Add(rs("PR"))
        Loop
        rs.Close()
        cn.Close()
    End Sub

    Private Sub CCIAAS()
        Cbo20.Items.Clear()
        Dim sQuery As String
        Dim cn As New OleDbConnection(ConnString)
        Dim rs As OleDbDataReader
        Dim cmd As OleDbCommand
        sQuery = "SELECT DISTINCT CCIAA FROM ANAGRAFES WHERE CCIAA IS NOT NULL ORDER BY CCIAA"
        cmd = New OleDbCommand(sQuery, cn)
        cn.Open()
        rs = cmd.ExecuteReader()
        Do While rs.Read()
            Cbo20.Items.Add(rs("CCIAA"))
        Loop
        rs.Close()
        cn.Close()
    End Sub

    Private Sub TIPO()
        Cbo21.Items.Clear()
        Dim sQuery As String
        Dim cn As New OleDbConnection(ConnString)
        Dim rs As OleDbDataReader
        Dim cmd As OleDbCommand
        sQuery = "SELECT DISTINCT TIPO FROM ANAGRAFES WHERE TIPO IS NOT NULL ORDER BY TIPO"
        cmd = New OleDbCommand(sQuery, cn)
        cn.Open()
        rs = cmd.ExecuteReader()
        Do While rs.Read()
            Cbo21.Items.Add(rs("TIPO"))
        Loop
        rs.Close()
        cn.Close()
    End Sub

    Private Sub CARICAS()
        Cbo23.Items.Clear()
        Dim sQuery As String
        Dim cn As New OleDbConnection(ConnString)
        Dim rs As OleDbDataReader
        Dim cmd As OleDbCommand
        sQuery = "SELECT DISTINCT CARICA FROM ANAGRAFES WHERE CARICA IS NOT NULL ORDER BY CARICA"
        cmd = New OleDbCommand(sQuery, cn)
        cn.Open()
        rs = cmd.ExecuteReader()
        Do While rs.Read()
            Cbo23.Items.Add(rs("CARICA"))
        Loop
        rs.Close()
        cn.Close()
    End Sub

    ''' <summary>
    ''' Unlike its siblings, this loader takes its values from the person table: the distinct
    ''' COGNOME values of ANAGRAFEP go into the company combo Cbo22.
    ''' </summary>
    Private Sub Amministratores()
        Cbo22.Items.Clear()
        Dim sQuery As String
        Dim cn As New OleDbConnection(ConnString)
        Dim rs As OleDbDataReader
        Dim cmd As OleDbCommand
        sQuery = "SELECT DISTINCT COGNOME FROM ANAGRAFEP WHERE COGNOME IS NOT NULL ORDER BY COGNOME"
        cmd = New OleDbCommand(sQuery, cn)
        cn.Open()
        rs = cmd.ExecuteReader()
        Do While rs.Read()
            Cbo22.Items.Add(rs("COGNOME"))
        Loop
        rs.Close()
        cn.Close()
    End Sub
End Class
