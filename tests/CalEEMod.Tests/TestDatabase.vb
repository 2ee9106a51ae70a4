Imports System.IO
Imports System.Reflection

''' <summary>
''' The database the tests share: built once per test run from the shipped design document
''' (DesignDocument.xls, copied beside the test assembly) through the steps InitializeDB takes for a
''' missing database, in a temporary data folder. While the program's code runs, a timer answers
''' its open and save dialogs with the given file and its message boxes through Answer, and keeps
''' each message in Messages; a modal window under Xvfb would otherwise wait for ever.
''' </summary>
Friend Module TestDatabase
    Friend ReadOnly ShippedWorkbook As String = Path.Combine(Path.GetDirectoryName(GetType(TestDatabase).Assembly.Location), "DesignDocument.xls")
    ''' <summary>Every message the program showed during the last Build, in order.</summary>
    Friend ReadOnly Messages As New List(Of String)
    ''' <summary>The messages of the shared database's build.</summary>
    Friend SharedBuildMessages As String()
    ''' <summary>Picks the button for a message (text, buttons); by default OK, else No, else Cancel.</summary>
    Friend Answer As Func(Of String, MessageBoxButtons, DialogResult) = AddressOf DefaultAnswer
    Private sharedFolder As String
    Private fileAnswers As Integer, clickPending As Boolean
    Private sharedConnection As System.Data.SqlServerCe.SqlCeConnection

    ''' <summary>Builds the shared database on first use and connects the program to it.</summary>
    Friend Function Open() As String
        If sharedFolder Is Nothing Then
            Dim folder As String = NewDataFolder()
            If Not Build(ShippedWorkbook, folder) Then Throw New InvalidOperationException("The design document did not build: " & String.Join(" | ", Messages))
            sharedFolder = folder
            sharedConnection = conn
            SharedBuildMessages = Messages.ToArray()
        ElseIf conn IsNot sharedConnection OrElse conn.State <> ConnectionState.Open OrElse gDataDirectory <> sharedFolder OrElse CStr(AppDomain.CurrentDomain.GetData("DataDirectory")) <> sharedFolder Then
            ' Another test moved the program to another database: connect it back.
            conn.Close()
            conn = sharedConnection
            Connect(sharedFolder)
            InitializeGlobals()
        Else
            InitializeGlobals() ' another test may have replaced the globals (gSubModule) on the same connection
        End If
        Return sharedFolder
    End Function

    Friend Function NewDataFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "CalEEModTests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' InitializeDB's path for a missing database in the given folder: a new database file, then
    ''' CreateDBFromDesignDocument with the workbook picked at its prompt, then the phase numbers.
    ''' Returns what CreateDBFromDesignDocument returned.
    ''' </summary>
    Friend Function Build(workbook As String, folder As String) As Boolean
        filehandling = New clsFileHandling
        xl = New clsExcelFileHandling
        datagridhandling = New clsDataGridHandling
        calcs = New clsCalculations
        queries = New clsQueries
        reports = New clsReporting
        gEncrypt = New clsEncryption
        Connect(folder, True)
        Dim created As Boolean = Answering(workbook, Function() filehandling.CreateDBFromDesignDocument())
        If created Then queries.AssignPhaseNumbers()
        Return created
    End Function

    Private Sub Connect(folder As String, Optional create As Boolean = False)
        conn.Close()
        gDataDirectory = folder
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        conn.ConnectionString = Global.CalEEMod.My.MySettings.Default.CalEEModConnectionString
        If create Then
            Dim engine As New System.Data.SqlServerCe.SqlCeEngine
            engine.LocalConnectionString = conn.ConnectionString
            engine.CreateDatabase()
        End If
        conn.Open()
    End Sub

    ''' <summary>Runs action on this thread while a timer answers the program's dialogs.</summary>
    Friend Function Answering(Of T)(workbook As String, action As Func(Of T)) As T
        Messages.Clear()
        fileAnswers = 0
        clickPending = False
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub() AnswerOpenDialogs(workbook)
        timer.Start()
        Try
            Return action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
    End Function

    ' Mono's MessageBox is an internal MessageBoxForm (text in msgbox_text, buttons in
    ' msgbox_buttons); its FileDialog shows an internal form with a file-name combo box and an
    ' Open or Save button (fields form, fileNameComboBox, openSaveButton, cancelButton).
    Private Sub AnswerOpenDialogs(workbook As String)
        Const hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim text As String = CStr(f.GetType().GetField("msgbox_text", hidden).GetValue(f))
                Dim buttons As MessageBoxButtons = f.GetType().GetField("msgbox_buttons", hidden).GetValue(f)
                Messages.Add(text)
                f.DialogResult = Answer(text, buttons)
            End If
        Next
        For Each dialog As FileDialog In {Global.CalEEMod.My.MyProject.Forms.frmMain.OpenFileDialog, Global.CalEEMod.My.MyProject.Forms.frmMain.SaveFileDialog}
            Dim dialogForm As Form = GetType(FileDialog).GetField("form", hidden).GetValue(dialog)
            If dialogForm IsNot Nothing AndAlso dialogForm.Visible AndAlso dialogForm.IsHandleCreated AndAlso Not clickPending Then
                ' A name the dialog keeps refusing ends in its Cancel button.
                If fileAnswers < 10 Then CType(GetType(FileDialog).GetField("fileNameComboBox", hidden).GetValue(dialog), ComboBox).Text = workbook
                Dim button As Button = GetType(FileDialog).GetField(If(fileAnswers < 10, "openSaveButton", "cancelButton"), hidden).GetValue(dialog)
                clickPending = True
                ' Clicked after this tick, so that a message the click raises is answered by the next.
                dialogForm.BeginInvoke(New Action(Sub()
                                                      fileAnswers += 1
                                                      button.PerformClick()
                                                      clickPending = False
                                                  End Sub))
            End If
        Next
    End Sub

    Friend Function DefaultAnswer(text As String, buttons As MessageBoxButtons) As DialogResult
        Select Case buttons
            Case MessageBoxButtons.OK, MessageBoxButtons.OKCancel : Return DialogResult.OK
            Case MessageBoxButtons.YesNo : Return DialogResult.No
            Case Else : Return DialogResult.Cancel
        End Select
    End Function
End Module
