Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program on a fresh copy of the data file and answers its windows from a WinForms timer.
''' </summary>
Module Drive

    ''' <summary>
    ''' Points Database at a fresh copy of the built data file, runs the given SQL on it and clears
    ''' the TelveRen settings.
    ''' </summary>
    Public Sub FreshData(ByVal ParamArray sql() As String)
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString & ".mdb")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "spjxc.mdb"), Path)
        Using Cnn As New SqliteConnection("Data Source=" & Path)
            Cnn.Open()
            For Each S As String In sql
                Using Cmd As New SqliteCommand(S, Cnn)
                    Cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Database.sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path
        Try
            DeleteSetting("TelveRen")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs Database.Main. Each time another window comes to the top, it is logged (a message box by
    ''' its text) and handed to answer. Returns the log.
    ''' </summary>
    Public Function RunMain(ByVal answer As Action(Of Form)) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Top As Form = Nothing
        Dim T As New Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               Dim F As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(o) o.Visible AndAlso Not TypeOf o Is FrmStart)
                               If F Is Nothing OrElse F Is Top Then Return
                               Top = F
                               Seen.Add(If(TypeOf F Is FrmLogin OrElse TypeOf F Is FrmMain, F.Name, MessageText(F)))
                               F.BeginInvoke(answer, F)
                           End Sub
        T.Start()
        Database.Main()
        T.Dispose()
        Return Seen
    End Function

    ''' <summary>
    ''' The text of a message box shown by Mono's MessageBox.
    ''' </summary>
    Public Function MessageText(ByVal F As Form) As String
        Return F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F)
    End Function

    ''' <summary>
    ''' Types the password into the login dialog and presses OK.
    ''' </summary>
    Public Sub Login(ByVal F As FrmLogin, ByVal pwd As String)
        F.txtPwd.Text = pwd
        F.btnOK.PerformClick()
    End Sub

End Module
