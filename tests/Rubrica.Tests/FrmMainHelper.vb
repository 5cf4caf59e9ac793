' What the tests through frmMain share: the form opened on the test database, the message boxes it shows
' closed and counted, standard output captured, a drop of grid rows as the user's drag makes it, clicks and
' keys sent as window messages, as the mouse and the keyboard send them.
Imports System.Reflection
Imports Janus.Windows.GridEX

Public Module FrmMainHelper

    Public ReadOnly Property UtenteCorrente As String
        Get
            Return Environment.UserDomainName & "\" & Environment.UserName
        End Get
    End Property

    ' Opens frmMain shown on the test database; its user is the admin (every right) unless another
    ' AdminName is given.
    Public Function Apri(Optional adminName As String = Nothing) As Rubrica.frmMain
        Rubrica.My.MySettings.Default("AdminName") = If(adminName, UtenteCorrente)
        Dim form As New Rubrica.frmMain()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Runs the action and closes every message box it shows (under Mono a MsgBox is a form among
    ' Application.OpenForms); returns how many there were.
    Public Function ChiudiMessaggi(action As Action) As Integer
        Dim count = 0
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name.Contains("MessageBox")).ToList()
                        count += 1
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return count
    End Function

    ' What the action writes to standard output.
    Public Function Output(action As Action) As String
        Dim previous = Console.Out
        Dim writer As New IO.StringWriter()
        Console.SetOut(writer)
        Try
            action()
        Finally
            Console.SetOut(previous)
        End Try
        Return writer.ToString()
    End Function

    ' Selects the shown rows of a grid whose Nominativo is one of nomi.
    Public Sub Seleziona(grid As GridEX, ParamArray nomi() As String)
        grid.SelectedItems.Clear()
        For Each riga In grid.GetRows().Where(Function(r) nomi.Contains(r.Cells("Nominativo").Value.ToString()))
            grid.SelectedItems.Add(riga.Position)
        Next
    End Sub

    ' Drops the rows selected in source on target, with the data the user's drag carries.
    Public Sub Trascina(source As GridEX, target As GridEX)
        Dim args As New DragEventArgs(New DataObject(source.SelectedItems), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args})
    End Sub

    Private Sub Manda(control As Control, messaggio As Integer, wParam As Integer, lParam As Integer)
        Dim m = Message.Create(control.Handle, messaggio, New IntPtr(wParam), New IntPtr(lParam))
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {m})
    End Sub

    ' A click of the left button on a point of the control.
    Public Sub Clicca(control As Control, punto As Drawing.Point)
        Manda(control, &H201, 1, (punto.Y << 16) Or punto.X) 'WM_LBUTTONDOWN
        Manda(control, &H202, 0, (punto.Y << 16) Or punto.X) 'WM_LBUTTONUP
        Application.DoEvents()
    End Sub

    ' A click in the middle of a cell of a grid's shown row.
    Public Sub CliccaCella(grid As GridEX, riga As Integer, colonna As String)
        Dim vista = grid.Controls.OfType(Of DataGridView)().First()
        Dim cella = vista.GetCellDisplayRectangle(vista.Columns(colonna).Index, riga, False)
        Clicca(vista, New Drawing.Point(cella.X + cella.Width \ 2, cella.Y + cella.Height \ 2))
    End Sub

    ' A key pressed on the control of the form that has the focus.
    Public Sub Premi(form As Form, tasto As Keys)
        Dim attivo = Controlli(form).Single(Function(c) c.Focused)
        Manda(attivo, &H100, tasto, 0) 'WM_KEYDOWN
        Manda(attivo, &H101, tasto, 0) 'WM_KEYUP
    End Sub

    Private Function Controlli(padre As Control) As IEnumerable(Of Control)
        Return padre.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controlli(c)))
    End Function

    ' The text of the shown rows of a grid in one column.
    Public Function Colonna(grid As GridEX, key As String) As String()
        Return grid.GetRows().Select(Function(r) r.Cells(key).Value.ToString()).ToArray()
    End Function

End Module
