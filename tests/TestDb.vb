Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test's own database, made from the program's schema in a new folder that becomes
''' |DataDirectory| (where the program's connection string points), and the program's forms.
''' </summary>
Public Class TestDb
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "syvatia-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Directory.SetCurrentDirectory(Folder)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "syvatiadb.sql")))
    End Sub

    Public Function Execute(sql As String, ParamArray values() As Object) As Integer
        Return Run(sql, values, Function(command) command.ExecuteNonQuery())
    End Function

    Public Function Scalar(sql As String, ParamArray values() As Object) As Object
        Return Run(sql, values, Function(command) command.ExecuteScalar())
    End Function

    ''' <summary>Runs the SQL with the values as its parameters on the test's database.</summary>
    Private Function Run(sql As String, values() As Object, execute As Func(Of SqliteCommand, Object)) As Object
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "syvatiadb.sqlite"))
            connection.Open()
            Dim command As New SqliteCommand(sql, connection)
            For Each value In values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return execute(command)
        End Using
    End Function

    ''' <summary>
    ''' Two companies: Alpha (building 1 with units 1 and 2) and Beta (building 2 with unit 3);
    ''' contract 1 (active, tenant 1) on unit 1, contract 2 (active, tenant 2) on unit 3 and
    ''' contract 3 (closed, tenant 3) on unit 2.
    ''' </summary>
    Public Sub SeedTwoCompanies()
        Execute("INSERT INTO tblcompanyinfo VALUES (?, ?), (?, ?)", 1, "Alpha", 2, "Beta")
        Execute("INSERT INTO tblbuildings (ID, fkcompany, Property_name) VALUES (?, ?, ?), (?, ?, ?)", 1, 1, "Tower", 2, 2, "Block")
        Execute("INSERT INTO tbl_units (pkunits, PropertyID, Flat_Number, Unit_status) VALUES (?, ?, ?, ?), (?, ?, ?, ?), (?, ?, ?, ?)",
                1, 1, "A1", "Occupied", 2, 1, "A2", "Vacant", 3, 2, "B1", "Occupied")
        Execute("INSERT INTO tbltenants (Pktenants, Telants_Name, fk_flat) VALUES (?, ?, ?), (?, ?, ?), (?, ?, ?)", 1, "John", 1, 2, "Mary", 3, 3, "Gone", 0)
        Execute("INSERT INTO tbl_contract (PKcontract, fk2unit, fK2Custmer, Contract_Number, Status) VALUES (?, ?, ?, ?, ?), (?, ?, ?, ?, ?), (?, ?, ?, ?, ?)",
                1, 1, 1, "C-1", 9, 2, 3, 2, "C-2", 9, 3, 2, 3, "C-3", 2)
    End Sub

    ''' <summary>The program's default instance of a form (My.Forms), as its own code reaches it.</summary>
    Friend Shared ReadOnly Property Forms As syvatia.My.MyProject.MyForms
        Get
            Return syvatia.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Shows a form, so that its Load runs, and lets it paint.</summary>
    Public Shared Sub Show(form As Form)
        form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Raises the tree's NodeMouseClick as a click on the node does.</summary>
    Public Shared Sub ClickNode(node As TreeNode)
        GetType(TreeView).GetMethod("OnNodeMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(node.TreeView, {New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0)})
    End Sub

    ''' <summary>
    ''' Runs the action, answering each message box that it shows with the named button (or by
    ''' closing it); returns the boxes' texts.
    ''' </summary>
    Public Shared Function Answering(action As Action, Optional answer As String = "OK") As List(Of String)
        Dim shown As New List(Of String)
        WhileRunning(action, "MessageBoxForm",
            Sub(box)
                shown.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                Dim button = box.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = answer)
                If button IsNot Nothing Then button.PerformClick() Else box.Close()
            End Sub)
        Return shown
    End Function

    ''' <summary>Runs the action, answering each file dialog that it opens with the path.</summary>
    Public Shared Sub Picking(action As Action, path As String)
        WhileRunning(action, "DialogForm",
            Sub(dialog)
                Dim controls = dialog.Controls.Cast(Of Control).ToList()
                controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
            End Sub)
    End Sub

    ''' <summary>Runs the action; each modal form of the named type that it opens is given to answer.</summary>
    Friend Shared Sub WhileRunning(action As Action, formType As String, answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each form As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = formType).ToList()
                    answer(form)
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        ' Also the default forms never shown (made when the code reads one's field): finalized at the
        ' end, Mono's tool strip text boxes would reach a closed display.
        For Each field In Forms.GetType().GetFields()
            CType(field.GetValue(Forms), Form)?.Dispose()
        Next
        SqliteConnection.ClearAllPools()
    End Sub
End Class
