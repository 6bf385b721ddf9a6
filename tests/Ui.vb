' Helpers that drive the program's forms as a user would.
Module Ui
    ' Lets the shown forms handle their pending messages (painting, timers) for a while.
    Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ' The newest shown form of type T.
    Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last(Function(f) f.Visible)
    End Function

    ' Runs act, which opens a modal window, hands that window to onModal, then closes it.
    Sub WithModal(ByVal act As Action, ByVal onModal As Action(Of Form))
        Dim before() As Form = Application.OpenForms.Cast(Of Form)().ToArray()
        Dim tick As New Timer With {.Interval = 200}
        AddHandler tick.Tick, Sub()
                                  Dim box As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal And f.Visible And Not before.Contains(f))
                                  If box Is Nothing Then Return
                                  tick.Stop()
                                  onModal(box)
                                  If box.Visible Then box.Close()
                              End Sub
        tick.Start()
        act()
        tick.Stop()
    End Sub

    ' The text of a message box, as Mono's message box form holds it.
    Function MessageOf(ByVal box As Form) As String
        Return box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
    End Function

    ' Points the program at a new, empty database.
    Sub NewDatabase()
        ConStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".mdb")
    End Sub

    ' The item of the form's Tools menu that bears the text.
    Function ToolsItem(ByVal screen As Form, ByVal text As String) As ToolStripMenuItem
        Return CType(screen.Controls.OfType(Of MenuStrip)().First().Items(0), ToolStripMenuItem).DropDownItems.Cast(Of ToolStripItem)().First(Function(item) item.Text = text)
    End Function

    ' Every row of table db, fields joined by "|", as the Open database item shows them.
    Function RowsShownBy(ByVal openDatabase As ToolStripMenuItem) As String()
        Dim rows() As String = Nothing
        WithModal(Sub() openDatabase.PerformClick(),
                  Sub(grid) rows = CType(CType(grid, Dialog26).DataGridView1.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToArray())
        Return rows
    End Function

    ' Makes a new empty folder the working folder, where printing writes its pages.
    Function NewWorkingFolder() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Return folder
    End Function
End Module
