Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's forms as a user would: answers its message boxes and reads its database.</summary>
Public Module Ui
    Private ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>Caption and text of each message box shown, in order.</summary>
    Public ReadOnly Shown As New List(Of String)
    Private WithEvents Watcher As System.Windows.Forms.Timer

    ''' <summary>The shipped, empty database, copied where the program looks for it.</summary>
    Public Sub FreshDatabase()
        Dim target As String = Path.Combine(Application.StartupPath, "database.mdb")
        File.Delete(target)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "shipped.mdb"), target)
        Answers.Clear()
        Shown.Clear()
    End Sub

    ''' <summary>The answers to the next message boxes; any further box is answered No.</summary>
    Public Sub Answer(ParamArray results() As DialogResult)
        For Each r As DialogResult In results
            Answers.Enqueue(r)
        Next
        If Watcher Is Nothing Then
            Watcher = New System.Windows.Forms.Timer With {.Interval = 30}
            Watcher.Start()
        End If
    End Sub

    Private Sub Watcher_Tick(sender As Object, e As EventArgs) Handles Watcher.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso f.GetType().Name.Contains("MessageBox") Then
                Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Shown.Add(f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f))))
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.No)
            End If
        Next
    End Sub

    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>A click on a cell, raised through the grid's own event.</summary>
    Public Sub ClickCell(grid As DataGridView, column As Integer, row As Integer)
        grid.CurrentCell = grid(column, row)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    ''' <summary>Rows of a query on the program's database, as the SQLite file holds them.</summary>
    Public Function Query(sql As String) As DataTable
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(Application.StartupPath, "database.mdb"))
            Dim table As New DataTable()
            Using da As New SqliteDataAdapter(sql, cn)
                da.Fill(table)
            End Using
            Return table
        End Using
    End Function

    ''' <summary>The values of one grid column, as shown.</summary>
    Public Function Column(grid As DataGridView, index As Integer) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(index).FormattedValue)).ToList()
    End Function
End Module

Public Module Seed
    ''' <summary>Runs statements on the program's database, to lay out a test's data.</summary>
    Public Sub Execute(ParamArray statements() As String)
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(Application.StartupPath, "database.mdb"))
            cn.Open()
            For Each sql As String In statements
                Using cmd As New SqliteCommand(sql, cn)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>A date as the database stores it.</summary>
    Public Function Stored(d As Date) As String
        Return "'" & d.ToString("yyyy-MM-dd 00:00:00") & "'"
    End Function

    ''' <summary>Raises a protected event method of a control, such as OnLostFocus.</summary>
    Public Sub Raise(target As Control, method As String)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub
End Module

Public Module Office
    ''' <summary>
    ''' Form1 opened on the shipped database holding three persons (ROSSI MARIO 1, BIANCHI LUCA 2,
    ''' VERDI ANNA 3) and two companies (ALFA SRL 1 represented by ROSSI, BETA SPA 2), then the given
    ''' statements.
    ''' </summary>
    Public Function OpenForm1(ParamArray statements() As String) As Global.Diario.Form1
        FreshDatabase()
        Execute("INSERT INTO ANAGRAFEP (ID, Cognome, Codice, Gestito, Tipo) VALUES (1, 'ROSSI MARIO', 'RSSMRA70A01H501U', 'S', 'P'), (2, 'BIANCHI LUCA', 'BNCLCU80A01F205X', 'S', 'P'), (3, 'VERDI ANNA', 'VRDNNA75A41L219K', 'N', 'P')",
                "INSERT INTO ANAGRAFES (ID, Denominazione, Sede, Citta, Codice, Partita, Rappresentante, Carica, ID_Pers, Gestito) VALUES (1, 'ALFA SRL', 'VIA PO 1', 'TORINO', '01234560157', '01234560157', 'ROSSI MARIO', 'AMMINISTRATORE', '1', 'S'), (2, 'BETA SPA', 'VIA MAZZINI 9', 'MILANO', '07654320963', '07654320963', 'BIANCHI LUCA', 'PRESIDENTE', '2', 'N')")
        Execute(statements)
        Dim f As New Global.Diario.Form1()
        f.Show()
        Pump()
        MarkActive(f)
        Return f
    End Function

    Private Declare Function XOpenDisplay Lib "libX11" (name As IntPtr) As IntPtr
    Private Declare Function XDefaultRootWindow Lib "libX11" (display As IntPtr) As IntPtr
    Private Declare Function XInternAtom Lib "libX11" (display As IntPtr, <MarshalAs(UnmanagedType.LPStr)> name As String, onlyIfExists As Boolean) As IntPtr
    Private Declare Function XChangeProperty Lib "libX11" (display As IntPtr, window As IntPtr, [property] As IntPtr, type As IntPtr, format As Integer, mode As Integer, data As IntPtr(), count As Integer) As Integer
    Private Declare Function XCloseDisplay Lib "libX11" (display As IntPtr) As Integer

    ''' <summary>
    ''' Names the form as the active window on the root window, as a desktop's window manager does;
    ''' Form.ActiveForm reads it there.
    ''' </summary>
    Private Sub MarkActive(f As Form)
        Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
        XChangeProperty(display, XDefaultRootWindow(display), XInternAtom(display, "_NET_ACTIVE_WINDOW", False), New IntPtr(33), 32, 0, {f.Handle}, 1)
        XCloseDisplay(display)
        Pump()
    End Sub

    ''' <summary>The rows of a query, each as its values joined by "|", dates as dd/MM/yyyy.</summary>
    Public Function Rows(sql As String) As List(Of String)
        Return Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) If(TypeOf v Is Date, CDate(v).ToString("dd/MM/yyyy"), Convert.ToString(v))))).ToList()
    End Function

    ''' <summary>One column of the rows a report viewer was given.</summary>
    Public Function Report(viewer As Microsoft.Reporting.WinForms.ReportViewer, column As String) As List(Of String)
        Dim table As DataTable = viewer.Controls.OfType(Of DataGridView).Single().DataSource
        Return table.Rows.Cast(Of DataRow).Select(Function(r) If(TypeOf r(column) Is Date, CDate(r(column)).ToString("dd/MM/yyyy"), CStr(r(column)))).ToList()
    End Function
End Module
