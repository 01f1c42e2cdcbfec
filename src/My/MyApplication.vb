Namespace My

    Partial Friend Class MyApplication

        Private _currentDomain As AppDomain = AppDomain.CurrentDomain

        ''' <summary>
        ''' Forces a garbage collection as the application shuts down.
        ''' </summary>
        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shutdown
            GC.Collect()
        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim firstAssembly As String = ""
            Dim secondAssembly As String = ""
            Dim thirdAssembly As String = ""
            AssemblyLoader.LoadEmbeddedAssembly(firstAssembly, "")
            AssemblyLoader.LoadEmbeddedAssembly(secondAssembly, "")
            AssemblyLoader.LoadEmbeddedAssembly(thirdAssembly, "")
            ' The resolve handler is added after the three loader calls, so later requests for
            ' assemblies the runtime cannot find are passed to FindLoadedAssembly;
            ' InitializeApplication runs after this point.
            AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf MyApplication_AssemblyResolve
            InitializeApplication()
        End Sub

        ''' <summary>
        ''' Order matters: the license check runs first, the schema tables are built before the data
        ''' file is loaded, and the culture is read only after the loaded settings have been
        ''' reconciled.
        ''' </summary>
        Private Sub InitializeApplication()
            LicenseManager.CheckLicense()
            AppHelpers.CreateTables()
            ' The column count is taken from the freshly built schema before loading, so a loaded
            ' settings table with a different column count is detected below and synced.
            AppHelpers.SettingsColumnCount = AppHelpers.SettingsTable.Columns.Count
            If Not AppHelpers.LoadDataFile(AppHelpers.DataFilePath, True) Then
                AppHelpers.ReloadAll(True)
            End If
            If AppHelpers.SettingsColumnCount <> AppHelpers.AppDataSet.Tables(AppHelpers.SettingsTable.TableName).Columns.Count Then
                AppHelpers.SyncSettingsColumns()
            End If
            ' Reads row 0, so the settings table must hold at least one row after loading; a False
            ' flag triggers ReloadAll(False).
            If AppHelpers.AppDataSet.Tables(AppHelpers.SettingsTable.TableName).Rows(0)(ResourceStrings.DecodeString(-1519612558)) = False Then
                AppHelpers.ReloadAll(False)
            End If
            AppHelpers.UiCultureName = CStr(AppHelpers.AppDataSet.Tables(AppHelpers.SettingsTable.TableName).Rows(0)(ResourceStrings.DecodeString(-1519602742)))
            ' The culture name is kept twice, so a later change can be compared against the value
            ' read at startup.
            AppHelpers.SavedUiCultureName = AppHelpers.UiCultureName
            Try
                ' An unknown culture name is swallowed, leaving the thread's UI culture unchanged.
                Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(AppHelpers.UiCultureName)
            Catch ex As Globalization.CultureNotFoundException
            End Try
        End Sub

        ''' <summary>
        ''' When FindLoadedAssembly yields Nothing, the runtime treats the request as unresolved.
        ''' </summary>
        Private Shared Function MyApplication_AssemblyResolve(ByVal sender As Object, ByVal args As ResolveEventArgs) As Reflection.Assembly
            Return AssemblyLoader.FindLoadedAssembly(args.Name)
        End Function

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            ' Arguments from a second launch that name existing folders go into the running
            ' window's included-folders list; other arguments are ignored.
            For Each arg As String In e.CommandLine
                If IO.Directory.Exists(arg.ToString) Then
                    My.Forms.Frm_DupFinder.IncludedFoldersList.Items.Add(arg.ToString)
                End If
            Next
        End Sub

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            ' Shows the message of any exception not handled elsewhere in an error box with only
            ' an OK button.
            e.ExitApplication = MessageBox.Show(e.Exception.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Hand) = DialogResult.No
        End Sub

    End Class

End Namespace
