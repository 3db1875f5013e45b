' Keeps the company registry (table ANAGRAFES) in step with the entry controls: rows are inserted,
' updated or deleted, the saved row is shown in DataGridView7, and clicking a grid row loads it
' back into the controls. The caption of Cmd6 picks the operation. ControlloInserimentoSoggetto
' sets it to "Inserisci" once a tax code is found to be new, and a grid click sets it to
' "Aggiorna". Choosing a representative in Cbo22 runs RicercaSOGGETTOs, which puts the matching
' person ID from ANAGRAFEP into L26 so it can be saved as ID_PERS. Every query uses positional ?
' parameters on a fresh OleDb connection built from ConnString.
Imports System.Data.OleDb
Imports Diario.Form1
Imports Microsoft.Reporting.WinForms
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resolves the representative's surname in Cbo22 to a person ID in L26. L26 is cleared first,
    ''' so a failed lookup does not leave the previous ID behind.
    ''' </summary>
    Private Sub RicercaSOGGETTOs()
        L26.Text = ""
        Dim connection As New OleDb.OleDbConnection(ConnString)
        Dim command As OleDbCommand
        connection.Open()
        Dim reader As OleDbDataReader
        ' The combo text is passed with no wildcards added, so unless the user typed some, LIKE
        ' acts as an exact match on COGNOME.
        Dim StrSql As String = "SELECT ID , COGNOME FROM ANAGRAFEP WHERE COGNOME LIKE ?"
        command = New OleDbCommand(StrSql, connection)
        command.Parameters.AddWithValue("@COGNOME", Cbo22.Text)
        reader = command.ExecuteReader()
        ' The result of Read is not checked. With several people of the same surname, the first
        ' row returned supplies the ID, since there is no ORDER BY. With no match, reading Item(0)
        ' raises an exception.
        reader.Read()
        L26.Text = reader.Item(0).ToString.Trim
        reader.Close()
        connection.Close()
    End Sub


    Private Sub Cbo22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo22.SelectedIndexChanged
        ' An empty text skips the lookup, so clearing the combo does not query ANAGRAFEP.
        If Cbo22.Text <> "" Then
            RicercaSOGGETTOs()
        End If
    End Sub


    Private Sub m8_TypeValidationCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.TypeValidationEventArgs) Handles M8.TypeValidationCompleted
        If (Not e.IsValidInput) Then
            ' When the masked text fails type validation and yields no value, the box is set to
            ' the lowest date text instead of keeping the invalid input.
            If e.ReturnValue = Nothing Then
                M8.Text = "01/01/0001"
            End If
        End If
    End Sub


    Private Sub Cmd6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd6.Click
        Dim command As OleDbDataAdapter
        Dim connection As OleDbConnection = New OleDbConnection(ConnString)
        Dim ds As DataSet
        Dim OggiData As String
        Dim Dd As String
        Dim StrSql As String
        Dim sede As String
        Dim CF As String
        Dim DN As String
        Dim DeletE As String
        ' Today's date as a short date string in the current culture. It is stored as AGG and
        ' shown again in M10 after saving.
        OggiData = DateTime.Now.ToShortDateString
        ' If ErroreDuplicazioneSocieta finds the tax code, it clears T9. The required-field check
        ' below then fails, so a duplicate ends with the error message and no INSERT.
        If T9.Text <> "" And Cmd6.Text = "Inserisci" Then
            ErroreDuplicazioneSocieta()
        End If
        If L25.Text = "" Or T7.Text = "" Or T8.Text = "" Or Cbo17.Text = "" Or T9.Text = "" Or Cbo24.Text = "" Then

            MsgBox("ERRORE- ALCUNI CAMPI NON SONO STATI INSERITI : ID-DENOMINAZIONE-SEDE-CITTA'-CODICE FISCALE-GESTITO ! ", MsgBoxStyle.Exclamation, "ERRORE.........")
        Else
            If Cmd6.Text = "Inserisci" Then
                Dd = MsgBox("VUOI INSERIRE QUESTO SOGGETTO? ", MsgBoxStyle.YesNo, "INSERIMENTO SOGGETTO")
                If Dd = vbNo Then
                    Exit Sub
                ElseIf Dd = vbYes Then
                    sede = T7.Text.ToString
                    DN = T8.Text.ToString
                    CF = Cbo17.Text.ToString
                    ' The 21 column names, 21 placeholders and 21 AddWithValue calls must stay in
                    ' the same order, because OleDb binds ? by position.
                    StrSql = "INSERT INTO ANAGRAFES " + _
                          "(ID,DENOMINAZIONE,SEDE,CITTA,PR,CAP,CODICE,PARTITA,COST,CCIAA,REA,ALBO,TIPO,RAPPRESENTANTE,CARICA,DATAN,ID_PERS,GESTITO,CANCELLATA,NOTE1,AGG)values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?);"

                    connection.Open()
                    command = New OleDbDataAdapter(StrSql, connection)
                    With command.SelectCommand.Parameters
                        ' Parameter names are ignored, and only position counts. T7 (held in sede)
                        ' is therefore written to DENOMINAZIONE, T8 to SEDE and Cbo17 to CITTA.
                        ' DataGridView7_CellClick reads them back into the same controls.
                        .AddWithValue("@ID", L25.Text)
                        .AddWithValue("@DENOMINAZIONE", sede)
                        .AddWithValue("@SEDE", DN)
                        ' On insert, city, province, type, representative and role are
                        ' upper-cased. The update path stores them as typed.
                        .AddWithValue("@CITTA", UCase(CF))
                        .AddWithValue("@PR", UCase(Cbo18.Text))
                        .AddWithValue("@CAP", Cbo19.Text)
                        .AddWithValue("@CODICE", T9.Text)
                        .AddWithValue("@PARTITA", T10.Text)
                        .AddWithValue("@COST", M8.Text)
                        .AddWithValue("@CCIAA", Cbo20.Text)
                        .AddWithValue("@REA", T11.Text)
                        .AddWithValue("@ALBO", T12.Text)
                        .AddWithValue("@TIPO", UCase(Cbo21.Text))
                        .AddWithValue("@RAPPRESENTANTE", UCase(Cbo22.Text))
                        .AddWithValue("@CARICA", UCase(Cbo23.Text))
                        .AddWithValue("@DATAN", M9.Text)
                        ' The person ID that RicercaSOGGETTOs found for the chosen representative.
                        ' It is empty if no representative was picked.
                        .AddWithValue("@ID_PERS", L26.Text)
                        .AddWithValue("@GESTITO", Cbo24.Text)
                        .AddWithValue("@CANCELLATA", M11.Text)
                        .AddWithValue("@NOTE1", T13.Text)
                        .AddWithValue("@AGG", OggiData)
                    End With
                    ds = New DataSet
                    ' Fill runs the INSERT through the SelectCommand. The DataSet stays empty and
                    ' only exists to execute the statement.
                    command.Fill(ds)
                    MessageBox.Show("IL SOGGETTO E' STATO INSERITO !", "Inserimento  CNS", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    connection.Close()
                    ' Must run before L25 is cleared, because it shows the rows whose ID matches
                    ' L25. The grid then holds just the saved record.
                    OperazioneAnagraficaS()
                    ProgressivoAnagrafeS()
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
                    ' The date masks go back to the all-zero placeholder, and M10 gets today's
                    ' date for the next entry.
                    M8.Text = "00/00/0000"
                    M9.Text = "00/00/0000"
                    M11.Text = "00/00/0000"
                    M10.Text = OggiData
                    T7.Focus()
                End If
            End If
            If Cmd6.Text = "Aggiorna" Then
                Dd = MsgBox("VUOI AGGIORNARE QUESTO SOGGETTO ? ", MsgBoxStyle.YesNo, "AGGIORNAMENTO SOGGETTO")
                If Dd = vbNo Then
                    Exit Sub
                ElseIf Dd = vbYes Then
                    sede = T7.Text.ToString
                    DN = T8.Text.ToString
                    CF = Cbo17.Text.ToString
                    StrSql = "UPDATE ANAGRAFES SET  ID= ?,DENOMINAZIONE=?,SEDE=?,CITTA=?,PR=?, CAP=?, CODICE=?,PARTITA=?, " + _
                           "COST= ?, CCIAA=?, REA=?, ALBO=?, TIPO=?,RAPPRESENTANTE=?," + _
                           "CARICA=?,DATAN=?,ID_PERS=?,GESTITO=?,CANCELLATA=?,NOTE1=?,AGG=?  " + _
                           "WHERE ID like ? ;"
                    connection.Open()
                    command = New OleDbDataAdapter(StrSql, connection)
                    With command.SelectCommand.Parameters
                        ' Int then CStr normalises the ID text. For example, "0012" becomes 12 and
                        ' then "12". Text that is not numeric raises a conversion exception, which
                        ' is not handled.
                        .AddWithValue("@ID", CStr(Int(L25.Text)))
                        .AddWithValue("@DENOMINAZIONE", sede)
                        .AddWithValue("@SEDE", DN)
                        .AddWithValue("@CITTA", CF)
                        .AddWithValue("@PR", Cbo18.Text)
                        .AddWithValue("@CAP", Cbo19.Text)
                        .AddWithValue("@CODICE", T9.Text)
                        .AddWithValue("@PARTITA", T10.Text)
                        .AddWithValue("@COST", M8.Text)
                        .AddWithValue("@CCIAA", Cbo20.Text)
                        .AddWithValue("@REA", T11.Text)
                        .AddWithValue("@ALBO", T12.Text)
                        .AddWithValue("@TIPO", Cbo21.Text)
                        .AddWithValue("@RAPPRESENTANTE", Cbo22.Text)
                        .AddWithValue("@CARICA", Cbo23.Text)
                        .AddWithValue("@DATAN", M9.Text)
                        .AddWithValue("@ID_PERS", L26.Text)
                        .AddWithValue("@GESTITO", Cbo24.Text)
                        .AddWithValue("@CANCELLATA", M11.Text)
                        .AddWithValue("@NOTE1", T13.Text)
                        .AddWithValue("@AGG", OggiData)
                        ' The 22nd parameter fills the WHERE placeholder, so the row is matched on
                        ' the same normalised ID it is being given.
                        .AddWithValue("@ID_WHERE", CStr(Int(L25.Text)))
                    End With
                    ds = New DataSet
                    command.Fill(ds)
                    MessageBox.Show("IL SOGGETTO E' STATO AGGIORNATO  !", "AGGIORNAMENTO SOGGETTO", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    connection.Close()
                    ' Refreshes the grid with the updated row while L25 still holds its ID.
                    OperazioneAnagraficaS()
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
                    M8.Text = "00/00/0000"
                    M9.Text = "00/00/0000"
                    M11.Text = "00/00/0000"
                    M10.Text = OggiData
                    T7.Focus()

                End If
            End If
            If Cmd6.Text = "Elimina" Then
                DeletE = MsgBox("VUOI ELIMINARE QUESTO SOGGETTO ? ", MsgBoxStyle.YesNo, "ELIMINAZIONE SOGGETTO")
                If DeletE = vbNo Then
                    Exit Sub
                ElseIf DeletE = vbYes Then
                    ' Jet-style DELETE * syntax. The single parameter is the ID as a number, not
                    ' as text as in the update.
                    StrSql = "DELETE * FROM ANAGRAFES  WHERE ID LIKE ?"
                    connection.Open()
                    command = New OleDbDataAdapter(StrSql, connection)
                    command.SelectCommand.Parameters.AddWithValue("@ID", Int(L25.Text))
                    ds = New DataSet
                    command.Fill(ds)
                    MessageBox.Show("IL SOGGETTO E' STATO ELIMINATO !", "ELIMINAZIONE SOGGETTO", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    ' The entry controls keep the deleted record's values. Only the panel is
                    ' hidden and C40 unchecked.
                    Panel6.Visible = False
                    C40.Checked = False
                    connection.Close()
                Else

                End If
            Else

            End If
        End If


    End Sub

    ''' <summary>
    ''' Loads into DataGridView7 the ANAGRAFES rows whose ID matches L25, with ID_PERS left out.
    ''' </summary>
    Private Sub OperazioneAnagraficaS()
        DataGridView7.Visible = True
        Dim command As OleDbDataAdapter
        Dim connection As OleDbConnection = New OleDbConnection(ConnString)
        Dim ds As DataSet
        Dim StrSql As String
        ' DataGridView7_CellClick reads cells by index 0 to 19 in this exact column order. Adding,
        ' removing or reordering columns here shifts every field loaded there.
        StrSql = "SELECT ID,DENOMINAZIONE,SEDE,CITTA,PR,CAP,CODICE,PARTITA,COST,CCIAA,REA,ALBO,TIPO,RAPPRESENTANTE,CARICA,DATAN,GESTITO,CANCELLATA,NOTE1,AGG FROM ANAGRAFES WHERE ID LIKE ?"
        command = New OleDbDataAdapter(StrSql, connection)
        command.SelectCommand.Parameters.AddWithValue("@ID", L25.Text)
        ds = New DataSet
        ' Fill opens and closes the connection itself when it is closed, so the connection is
        ' never opened explicitly here.
        command.Fill(ds)
        DataGridView7.DataSource = ds.Tables(0)
        connection.Close()

        With DataGridView7
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            ' Column 0 holds the ID. It is hidden but still read by the click handler to fill L25.
            .Columns(0).Visible = False
            .Columns(1).DefaultCellStyle.ForeColor = Color.Black
            .Columns(1).DefaultCellStyle.Font = New Font(Control.DefaultFont, FontStyle.Bold)

        End With
    End Sub

    Private Sub DataGridView7_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView7.CellClick
        ' Any failing line is skipped, for example a DBNull date cell that cannot become a String.
        ' That field then keeps the default set just before the reads. Text cells add "", so a
        ' DBNull one empties its field.
        On Error Resume Next
        CaricaCAPS()
        CaricaCITTAS()
        CCIAAS()
        CaricaPRS()
        CARICAS()
        TIPO()
        Amministratores()
        ' GESTITO only offers S or N.
        Cbo24.Items.Clear()
        Cbo24.Items.Add("S")
        Cbo24.Items.Add("N")
        Dim row As Integer
        Dim dt As Date = DateTime.Now
        Dim oggidata2 As String
        oggidata2 = dt.ToShortDateString
        ' Preset as in DataGridView5_CellClick, so a row whose cell cannot be read leaves no
        ' cancellation date in M11 and today's date in M10 instead of the previous record's value.
        ' L26 is not in the grid: setting Cbo22 below looks it up again from the representative.
        M11.Text = "00/00/0000"
        M8.Text = "00/00/0000"
        M9.Text = "00/00/0000"
        M10.Text = oggidata2
        L26.Text = ""
        ' Uses the grid's current row, not the clicked cell, so clicking any cell loads the whole
        ' record.
        row = DataGridView7.CurrentRow.Index
        L25.Text = DataGridView7(0, row).Value & ""
        T7.Text = DataGridView7(1, row).Value & ""
        T8.Text = DataGridView7(2, row).Value & ""
        Cbo17.Text = DataGridView7(3, row).Value & ""
        Cbo18.Text = DataGridView7(4, row).Value & ""
        Cbo19.Text = DataGridView7(5, row).Value & ""
        T9.Text = DataGridView7(6, row).Value & ""
        T10.Text = DataGridView7(7, row).Value & ""
        M8.Text = DataGridView7(8, row).Value
        Cbo20.Text = DataGridView7(9, row).Value & ""

        T11.Text = DataGridView7(10, row).Value & ""
        T12.Text = DataGridView7(11, row).Value & ""
        Cbo21.Text = DataGridView7(12, row).Value & ""
        Cbo22.Text = DataGridView7(13, row).Value & ""
        Cbo23.Text = DataGridView7(14, row).Value & ""

        M9.Text = DataGridView7(15, row).Value
        Cbo24.Text = DataGridView7(16, row).Value & ""

        M11.Text = DataGridView7(17, row).Value

        T13.Text = DataGridView7(18, row).Value & ""
        M10.Text = DataGridView7(19, row).Value

        Panel6.Visible = True
        ' The next Cmd6 click will update the record instead of inserting it.
        Cmd6.Text = "Aggiorna"

        T7.Focus()

    End Sub

    ''' <summary>
    ''' Turns blank input into a database null. For example, "  abc " returns "abc", while "   " or
    ''' Nothing returns DBNull.Value.
    ''' </summary>
    Public Function StringNullToDBNull(ByVal s As String) As Object
        ' Return DBNull.Value for the empty string 
        If s IsNot Nothing Then s = s.Trim
        ' In Visual Basic, a Nothing string compares equal to "", so null input also returns
        ' DBNull.Value.
        If s = "" Then Return DBNull.Value

        ' Return the original string
        Return s
    End Function

    ''' <summary>
    ''' Empty handler: clicking the tab page has no effect.
    ''' </summary>
    Private Sub TabPage7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7.Click

    End Sub

    ''' <summary>
    ''' Empties the text of every TextBox directly on the active form. Controls nested inside panels
    ''' or tab pages are not reached.
    ''' </summary>
    Private Sub CancellaValoriTextbox()
        Dim Pc As Control.ControlCollection = New Form.ControlCollection(Me)
        Dim c As Control

        ' The collection created in the declaration is replaced here. If no form of the
        ' application is active, ActiveForm is Nothing and this line throws.
        Pc = Form.ActiveForm.Controls

        For Each c In Pc

            If TypeOf c Is TextBox Then  'gli tolgo il valore solo se sono textbox...
                c.Text = ""
            End If

        Next
    End Sub

    ''' <summary>
    ''' Same walk as CancellaValoriCombobox's twin above, but clearing the text of ComboBoxes
    ''' directly on the active form.
    ''' </summary>
    Private Sub CancellaValoriCombobox()
        Dim Pc As Control.ControlCollection = New Form.ControlCollection(Me)
        Dim c As Control

        Pc = Form.ActiveForm.Controls

        For Each c In Pc

            If TypeOf c Is ComboBox Then
                c.Text = ""
            End If

        Next
    End Sub

    ''' <summary>
    ''' Looks up the tax code in T2 among persons (ANAGRAFEP). For each matching row it shows a
    ''' warning and clears the person fields.
    ''' </summary>
    Private Sub ErroreDuplicazionePersona()
        'CONTROLLO SE  E' GIA' PRESENTE UNA STESSA DITTA -(Personalizzato per ogni tabella)
        Dim cmd As OleDbCommand
        Dim StrSql As String
        Dim cn As New OleDbConnection(ConnString)
        StrSql = "SELECT CODICE FROM ANAGRAFEP" & _
                "  WHERE CODICE LIKE ? "
        cmd = New OleDbCommand(StrSql, cn)
        cmd.Parameters.AddWithValue("@CODICE", T2.Text)
        cn.Open()
        Dim r As OleDbDataReader = cmd.ExecuteReader()
        ' The loop runs once per matching row, so two stored duplicates produce two messages.
        While r.Read
            MessageBox.Show("IL SOGGETTO E' GIA' PRESENTE  !", "DUPLICAZIONE", MessageBoxButtons.OK, MessageBoxIcon.Question)
            T2.Text = ""
            T6.Text = ""
            T1.Text = ""
            Cbo11.Text = ""
            Cbo13.Text = ""
            Cbo14.Text = ""
        End While
        r.Close()
        cn.Close()
    End Sub
    ''' <summary>
    ''' Company version of the duplicate check, on T9 against ANAGRAFES. It clears the code, name
    ''' and address fields when a match exists.
    ''' </summary>
    Private Sub ErroreDuplicazioneSocieta()
        'CONTROLLO SE  E' GIA' PRESENTE UNA STESSA DITTA -(Personalizzato per ogni tabella)
        Dim cmd As OleDbCommand
        Dim StrSql As String
        Dim cn As New OleDbConnection(ConnString)
        StrSql = "SELECT CODICE FROM ANAGRAFEs" & _
                "  WHERE CODICE LIKE ? "
        cmd = New OleDbCommand(StrSql, cn)
        cmd.Parameters.AddWithValue("@CODICE", T9.Text)
        cn.Open()
        Dim r As OleDbDataReader = cmd.ExecuteReader()
        While r.Read
            MessageBox.Show("IL SOGGETTO E' GIA' PRESENTE  !", "DUPLICAZIONE", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Clearing T9 is what stops an insert in Cmd6_Click, since T9 is a required field.
            T9.Text = ""
            T8.Text = ""
            Cbo17.Text = ""
            Cbo18.Text = ""
            Cbo19.Text = ""

        End While
        r.Close()
        cn.Close()
    End Sub

    ''' <summary>
    ''' Closes the tax-code check panel and resets its check box, selector and code, so Cmd7 does
    ''' nothing until they are filled again.
    ''' </summary>
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        C38.Checked = False
        Cbo10.Visible = False
        T14.Text = ""
        Panel7.Visible = False

    End Sub

    ''' <summary>
    ''' When Cbo10 is "S", the tax code in T14 is checked against companies (ANAGRAFEs). When it is
    ''' "P", the code is checked against persons (ANAGRAFEP). With no match, the code is copied into
    ''' T9 and T10 for a company or T2 for a person, the lists are loaded, and the matching entry
    ''' area is switched to insert mode.
    ''' </summary>
    Private Sub ControlloInserimentoSoggetto()

        ' One connection serves both branches. The company branch closes it before the person
        ' branch could open it again.
        Dim connection As New OleDb.OleDbConnection(ConnString)
        If Cbo10.Text = "S" Then
            Dim mycmder As OleDbCommand
            Dim myreder As OleDbDataReader
            Dim strsqlder As String
            strsqlder = "SELECT CODICE FROM ANAGRAFEs" & _
                "  WHERE CODICE LIKE ? "
            mycmder = New OleDbCommand(strsqlder, connection)
            mycmder.Parameters.AddWithValue("@CODICE", T14.Text)
            connection.Open()
            myreder = mycmder.ExecuteReader()
            Dim OggiData As String
            ' Any match means a duplicate. The first row shows the warning, resets the check panel
            ' and leaves the method.
            If myreder.HasRows Then
                While myreder.Read

                    MessageBox.Show("IL SOGGETTO E' GIA' PRESENTE  !", "DUPLICAZIONE", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    T14.Text = ""
                    Panel7.Visible = False
                    Cbo10.Visible = False
                    C38.Checked = False
                    Exit Sub
                End While


            Else
                ' The new code is used both as tax code (T9) and VAT number (T10). The user can
                ' edit either before saving.
                T9.Text = T14.Text
                T10.Text = T14.Text
                Panel7.Visible = False
                Panel6.Visible = True
                Panel5.Visible = False
                DataGridView6.Visible = False
                Cbo24.Items.Clear()
                Cbo24.Items.Add("S")
                Cbo24.Items.Add("N")
                ProgressivoAnagrafeS()
                CaricaCAPS()
                CaricaCITTAS()
                CCIAAS()
                CaricaPRS()
                CARICAS()
                TIPO()
                Amministratores()

                Dim dt As Date = DateTime.Now
                OggiData = dt.ToShortDateString
                M10.Text = OggiData

                M8.Text = "00/00/0000"
                M9.Text = "00/00/0000"
                M11.Text = "00/00/0000"
                ' Cmd6_Click takes the insert path on this caption.
                Cmd6.Text = "Inserisci"
                T7.Focus()
            End If
            myreder.Close()
            connection.Close()

        End If

        ' Person path: same check on ANAGRAFEP, then it opens the person entry area (Panel5,
        ' DataGridView6) instead of the company one.
        If Cbo10.Text = "P" Then
            Dim mycmdep As OleDbCommand
            Dim myredep As OleDbDataReader
            Dim strsqlep As String
            strsqlep = "SELECT CODICE FROM ANAGRAFEP" & _
              "  WHERE CODICE LIKE ? "
            mycmdep = New OleDbCommand(strsqlep, connection)
            mycmdep.Parameters.AddWithValue("@CODICE", T14.Text)
            connection.Open()
            myredep = mycmdep.ExecuteReader()
            Dim OggiData As String
            If myredep.HasRows Then
                While myredep.Read
                    MessageBox.Show("IL SOGGETTO E' GIA' PRESENTE  !", "DUPLICAZIONE", MessageBoxButtons.OK, MessageBoxIcon.Question)
                    T14.Text = ""
                    Panel7.Visible = False
                    Cbo10.Visible = False
                    C38.Checked = False
                    Exit Sub

                End While


            Else
                ' Only T2 receives the code for a person.
                T2.Text = T14.Text
                Panel7.Visible = False
                Panel6.Visible = False
                Panel5.Visible = True
                DataGridView6.Visible = True
                CaricaCitta()
                CaricaPR()
                CaricaCAP()
                CaricaCCIAA()
                Cbo16.Items.Clear()
                Cbo16.Items.Add("S")
                Cbo16.Items.Add("N")
                ' Sets L24 to "P" before the person entry starts.
                L24.Text = "P"
                ProgressivoAnagrafeP()
                Dim dt As Date = DateTime.Now
                OggiData = dt.ToShortDateString
                M7.Text = OggiData
                M6.Text = "00/00/0000"
                T6.Focus()

                ' Cmd5 is switched to insert mode for the person area.
                Cmd5.Text = "Inserisci"

            End If
            myredep.Close()
            connection.Close()

        End If
    End Sub


    ''' <summary>
    ''' Runs the duplicate check only when a code is typed, S or P is chosen and C38 is ticked. In
    ''' any other case the click does nothing and shows no message.
    ''' </summary>
    Private Sub Cmd7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd7.Click
        'CONTROLLO SE AVVENUTA LA RICERCA E SELEZIONATO SE PERSONA O SOCIETA E CHECKCASELLA PROCIACCIATA(Personalizzato per ogni tabella)
        If T14.Text <> "" And (Cbo10.Text = "S" Or Cbo10.Text = "P") And C38.Checked = True Then
            'SE TUTTI E TRE LE CONDIZIONI SONO OK PROCEDO CON IL CONTROLLO INSERIMENTO ALL'INTERNO DEL DATABASE
            ControlloInserimentoSoggetto()
        End If


    End Sub

    ''' <summary>
    ''' Empty handler: nothing is loaded into the report viewer here.
    ''' </summary>
    Private Sub ReportViewer5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer5.Load

    End Sub

End Class
