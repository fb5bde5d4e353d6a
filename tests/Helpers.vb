Imports System.Reflection
Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the local database the program is pointed at (as the README's start
''' does through the registry), calls into the forms' own handlers, and an answer for every modal
''' dialog the program opens while a test runs.
''' </summary>
Public Module Helpers
    Private Ready As Boolean

    ''' <summary>Points the program at this machine's MariaDB, the way frmUtama's start does.</summary>
    Public Sub UseLocalServer()
        If Ready Then Return
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\TALVIVIA", "Server", "127.0.0.1")
        ZenneRix.Module1.SetServer("127.0.0.1")
        ' The office's data drive E:\, where the program writes its files: under Mono folders of the
        ' working folder, as the README's start makes them ("E:" where MONO_IOMAP turns the
        ' backslash into a separator, "E:\" where Mono takes the path as it is).
        IO.Directory.CreateDirectory("E:")
        IO.Directory.CreateDirectory("E:\")
        Ready = True
    End Sub

    Public Function Sql(query As String, ParamArray values() As Object) As Integer
        UseLocalServer()
        Using cn As New MySqlConnection(ZenneRix.Module1.MySQL_ConnectionString), cmd As New MySqlCommand(query, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(query As String, ParamArray values() As Object) As Object
        UseLocalServer()
        Using cn As New MySqlConnection(ZenneRix.Module1.MySQL_ConnectionString), cmd As New MySqlCommand(query, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A user of the role status (any office test user: kantor Office Sanur, no supervisor).</summary>
    Public Sub AddUser(kode As String, password As String, status As String)
        Sql("DELETE FROM sysoffice_user WHERE server_kode=@p0", kode)
        Sql("INSERT INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES (@p0, @p1, @p0, @p2, 'Office Sanur', 'TIDAK')", kode, password, status)
    End Sub

    ''' <summary>The user "t_" + role of the role status (password "pw_" + code); returns the code.</summary>
    Public Function AddUser(status As String) As String
        Dim kode = "t_" & status.ToLower()
        AddUser(kode, "pw_" & kode, status)
        Return kode
    End Function

    ''' <summary>
    ''' frmUtama as a test starts from, as after a restart: every other window of the program is
    ''' gone (its default instance is made afresh when next used, so no Load is skipped and no field
    ''' of an earlier test is left), and frmUtama is shown and enabled.
    ''' </summary>
    Public Function Utama() As ZenneRix.frmUtama
        Dim forms = Global.ZenneRix.My.MyProject.Forms
        For Each fld In forms.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            Dim f = TryCast(fld.GetValue(forms), Form)
            If f Is Nothing OrElse TypeOf f Is ZenneRix.frmUtama Then Continue For
            Dialogs(Sub() f.Dispose())
            fld.SetValue(forms, Nothing)
        Next
        ' A restart also starts with the shared connections closed (an earlier test's failed step
        ' may have left one open).
        ZenneRix.Module1.SetServer("127.0.0.1")
        Return Tampil()
    End Function

    ''' <summary>frmUtama shown.</summary>
    Private Function Tampil() As ZenneRix.frmUtama
        UseLocalServer()
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmUtama
        Dialogs(Sub() f.Show())
        Return f
    End Function

    ''' <summary>Types kode and password into frmUtama's login editors and presses Login; returns what it said.</summary>
    Public Function Login(kode As String, password As String) As List(Of String)
        Dim f = Tampil()
        f.txtUsername.EditValue = kode
        f.txtPassword.EditValue = password
        Return Dialogs(Sub() Handler(f, "btnLogin_ItemClick"))
    End Function

    ''' <summary>Logs in as the user AddUser(status) makes; returns what the login said.</summary>
    Public Function LoginAs(status As String) As List(Of String)
        Dim kode = AddUser(status)
        Dim said = Login(kode, "pw_" & kode)
        Assert.Contains(said, Function(m) m.Contains("Login sukses"))
        Return said
    End Function

    ''' <summary>A field or property of a form (its controls are often Private), by name.</summary>
    Public Function Member(target As Object, name As String) As Object
        Dim flags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim t = target.GetType()
        While t IsNot Nothing
            Dim p = t.GetProperty(name, flags Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return p.GetValue(target)
            Dim f = t.GetField(name, flags Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return f.GetValue(target)
            t = t.BaseType
        End While
        Throw New MissingMemberException(target.GetType().Name, name)
    End Function

    ''' <summary>Runs a form's own event handler (most are Private), as a click on it would.</summary>
    Public Sub Handler(target As Object, name As String, Optional e As EventArgs = Nothing)
        Dim m As MethodInfo = Nothing
        Dim t = target.GetType()
        While m Is Nothing AndAlso t IsNot Nothing
            m = t.GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            t = t.BaseType
        End While
        Assert.True(m IsNot Nothing, name & " not found")
        Dim args = m.GetParameters().Select(Function(p, i) If(i = 0, target, CObj(e))).ToArray()
        If m.GetParameters().Length = 0 Then args = New Object() {}
        Try
            m.Invoke(target, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    ''' <summary>The rows a grid control is bound to.</summary>
    Public Function Rows(grid As Object) As DataTable
        Return CType(grid.DataSource, DataTable)
    End Function

    ''' <summary>Puts the grid view's focus on the row whose field holds value, as a click on it does.</summary>
    Public Sub Fokus(view As DevExpress.XtraGrid.Views.Grid.GridView, field As String, value As String)
        For i = 0 To view.RowCount - 1
            If CStr(view.GetRowCellValue(i, field)) = value Then
                view.FocusedRowHandle = i
                Return
            End If
        Next
        Throw New InvalidOperationException(value & " not in the grid")
    End Sub

    ''' <summary>Types a file name into the (Mono) save-file dialog f and presses its Save button.</summary>
    Public Sub SimpanSebagai(f As Form, file As String)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim dialog = f.GetType().GetFields(flags).Select(Function(x) x.GetValue(f)).OfType(Of FileDialog)().First()
        CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = file
        CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs act while answering every modal dialog: message boxes are recorded and answered with
    ''' answer; any other modal form goes to onForm (then is ended if still open). A failure inside
    ''' onForm is thrown again once act returns.
    ''' </summary>
    Public Function Dialogs(act As Action, Optional answer As DialogResult = DialogResult.Yes, Optional onForm As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim served As New HashSet(Of Form)
        Dim timers As New List(Of Timer)
        Dim failure As Exception = Nothing
        ' Mono never re-enters a timer whose Tick is still running, so each form handed to onForm
        ' gets a fresh timer to serve the dialogs it opens.
        Dim serve As Action = Nothing
        serve = Sub()
                    Dim t As New Timer With {.Interval = 50}
                    timers.Add(t)
                    AddHandler t.Tick, Sub()
                                           Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                           If f Is Nothing OrElse served.Contains(f) Then Return
                                           served.Add(f)
                                           If f.GetType().FullName.Contains("MessageBox") Then
                                               Dim fld = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                               seen.Add(If(fld IsNot Nothing, CStr(fld.GetValue(f)), f.Text))
                                               f.DialogResult = answer
                                           Else
                                               seen.Add(f.Name)
                                               serve()
                                               Try
                                                   If onForm IsNot Nothing Then onForm(f)
                                               Catch ex As Exception
                                                   If failure Is Nothing Then failure = ex
                                               End Try
                                               If Not f.IsDisposed AndAlso f.Visible AndAlso f.Modal AndAlso f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Cancel
                                           End If
                                       End Sub
                    t.Start()
                End Sub
        serve()
        Try
            act()
        Finally
            For Each t In timers
                t.Stop()
                t.Dispose()
            Next
        End Try
        If failure IsNot Nothing Then Throw failure
        Return seen
    End Function
End Module
