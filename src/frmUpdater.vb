Imports System.Net
Imports System.IO
Imports System.Threading
Imports System.Security.Cryptography
Imports System.ComponentModel

''' <summary>
''' Checks a web server for a newer release of the application, lets the user save and verify the
''' download, and can hand off to a separate upgrader program. CheckUpdates starts UpdateWorker,
''' whose DoWork reads a line-based manifest on a background thread into the shared fields.
''' RunWorkerCompleted then runs on the UI thread, decides whether to report, and shows this form
''' modally with the release notes. After the user picks a save path, the file is downloaded and
''' checked against the manifest's size and MD5, then either shown to the user or passed, with the
''' running process ID, to a cached or freshly downloaded upgrader before the application exits. The
''' shared fields carry all state between these stages, so the form reads them only after the worker
''' has filled them.
''' </summary>
Public Class frmUpdater

    ''' <summary>
    ''' Manifest base addresses, tried in array order by the worker until one returns a manifest
    ''' whose title matches this application; it currently holds one entry.
    ''' </summary>
    Private Shared UpdaterURL As String() = New String() {ResourceStrings.GetString(2145144513)}
    Public Shared strContactEmail As String = String.Empty
    Public Shared strOnlineDocumentationURL As String = String.Empty

#Region "Used Strings"
    ''' <summary>
    ''' Expected byte length of the download, taken from the manifest; the downloaded file's length
    ''' must equal it exactly or the file is deleted.
    ''' </summary>
    Private Shared lngNewFileSize As Long = 0
    Private Shared strNewVersionTitle As String
    Private Shared strNewDownloadURL As String
    Private Shared strNewVersionMoreInfoURL As String
    Private Shared strNewVersionString As String
    Private Shared strNewFileSaveName As String
    Private Shared strNewVersionInfo As String
    Private Shared strNewUpgraderURL As String
    Private Shared strNewFileMD5 As String
    Private Shared strNewUpgraderMD5 As String
    ''' <summary>
    ''' Fixed cache path for the upgrader executable under the user's application data folder, built
    ''' from the company name. A copy already there is reused when its MD5 matches the manifest,
    ''' which saves downloading it again.
    ''' </summary>
    Private Shared strNewUpgraderSaveName As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & ResourceStrings.GetString(2145155314) & Application.CompanyName & ResourceStrings.GetString(2145144342)
#End Region

    ''' <summary>
    ''' Set when the user asked for the check. Only then are "no update" results reported, the
    ''' ignore list is bypassed, and the "ignore this version" checkbox is hidden.
    ''' </summary>
    Private Shared blnForce As Boolean
    Private Shared blnOnlyInfo As Boolean
    ''' <summary>
    ''' Set by the worker only when the manifest was read and the running version is already equal
    ''' or newer, which separates "up to date" from "check failed" when no update is found.
    ''' </summary>
    Private Shared blnUpgraderOK As Boolean

    ''' <summary>
    ''' The flags are stored before the busy test, so a call made while a check is running still
    ''' changes how that running check's result is reported. Both UI entry points are disabled here
    ''' and are re-enabled only in the Finally block of RunWorkerCompleted.
    ''' </summary>
    Public Sub CheckUpdates(Optional ByVal bUserAction As Boolean = False, Optional ByVal bOnlyInfo As Boolean = False)
        blnForce = bUserAction
        blnOnlyInfo = bOnlyInfo
        If Not UpdateWorker.IsBusy Then
            My.Forms.frmMain.checkUpdateMenu.Enabled = False
            My.Forms.frmMain.checkUpdateMenu.Text = ResourceStrings.GetString(2145144439)
            My.Forms.frmOptions.CheckUpdateLabel.Enabled = False
            My.Forms.frmOptions.CheckUpdateLabel.Text = ResourceStrings.GetString(2145144426)
            ' Reset so that a failed check is not reported as "up to date" left over from an
            ' earlier run.
            blnUpgraderOK = False
            Me.UpdateWorker.RunWorkerAsync()
        Else
            ' Automatic checks that collide with a running one are dropped silently; only a user
            ' request gets a message.
            If bUserAction Then MsgBox(ResourceStrings.GetString(2145144408), MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Exit Sub
        End If
    End Sub

    Private _sizeBeforeResize As Size
    Private _wasCentered As Boolean
    ''' <summary>
    ''' Records whether the form sat roughly centered on the working area before the resize, so
    ''' Resize_End can re-center it.
    ''' </summary>
    Private Sub Resize_Begin(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ResizeBegin
        _sizeBeforeResize = Size
        _wasCentered = False
        ' Tolerance is ±50 px horizontally and −23/+33 px vertically around the centered position.
        ' For example, with a 1920 px wide work area and an 800 px wide form, the centered Left is
        ' 560, so any Left from 510 to 610 counts as centered.
        If Left >= (My.Computer.Screen.WorkingArea.Width - Width) * 0.5 - 50 And Left <= (My.Computer.Screen.WorkingArea.Width - Width) * 0.5 + 50 And Top >= (My.Computer.Screen.WorkingArea.Height - Height) * 0.5 - 23 And Top <= (My.Computer.Screen.WorkingArea.Height - Height) * 0.5 + 33 Then _wasCentered = True
    End Sub

    Private Sub Resize_End(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ResizeEnd
        ' Only a real size change re-centers the form; a plain move ends with the same size, and
        ' the form is only clamped into the screen.
        If _sizeBeforeResize <> Size Then
            If _wasCentered Then
                ' A form snapped to the left or right edge of the primary screen is left where it
                ' is, even if it started centered.
                If Not Left = 0 And Not Left = ((Screen.PrimaryScreen.WorkingArea.Width - Width)) Then
                    CenterToScreen()
                End If
            End If
        End If
        CheckForFormOutside()

    End Sub

    ''' <summary>
    ''' Pulls the form back inside the working area. The right and bottom edges are clamped before
    ''' the left and top, so a form larger than the screen ends up aligned to the top-left corner.
    ''' For example, a form 1000 px wide at Left 1500 on a 1920 px area moves to Left 920.
    ''' </summary>
    Private Sub CheckForFormOutside()
        If Left + Width > My.Computer.Screen.WorkingArea.Width Then
            Left = My.Computer.Screen.WorkingArea.Width - Width
        End If
        If Top + Height > My.Computer.Screen.WorkingArea.Height Then
            Top = My.Computer.Screen.WorkingArea.Height - Height
        End If
        If Left < My.Computer.Screen.WorkingArea.Left Then
            Left = My.Computer.Screen.WorkingArea.Left
        End If
        If Top < My.Computer.Screen.WorkingArea.Top Then
            Top = My.Computer.Screen.WorkingArea.Top
        End If
    End Sub

    ''' <summary>
    ''' Runs when RunWorkerCompleted calls ShowDialog, so the shared fields already hold the version
    ''' and notes of the manifest that was just read.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Me.Text = Application.ProductName & ResourceStrings.GetString(2145144237)

        ' This Version
        Me.ThisVersionLabel.Text = My.Application.Info.Version.ToString(4)
        ' New Version
        Me.NewVersionLabel.Text = strNewVersionString

        ' Newversion info
        Me.InfoTextBox.Text = strNewVersionInfo
        ' Puts the caret at the start so the notes are shown from the top instead of with all text
        ' selected.
        Me.InfoTextBox.SelectionStart = 0
        Me.InfoTextBox.SelectionLength = 0

        Me.IgnoreVersionCheckBox.Checked = False
        ' The checkbox is cleared on each load and is offered only for automatic checks, because a
        ' user-requested check ignores the ignore list anyway.
        Me.IgnoreVersionCheckBox.Visible = Not blnForce

    End Sub

    ''' <summary>
    ''' Runs on every close, including after a successful download choice, so a checked box always
    ''' records the version.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' The setting is one string of versions joined by a resource-string separator; the version
        ' is appended only if it is not already one of the split entries.
        If Me.IgnoreVersionCheckBox.Checked AndAlso Array.IndexOf(My.Forms.frmMain.Settings.IgnoreUpdateVersions.Split(New String() {ResourceStrings.GetString(2145153706)}, StringSplitOptions.None), strNewVersionString) < 0 Then
            ' An empty setting takes the version alone, so the stored list never starts with a
            ' separator.
            If My.Forms.frmMain.Settings.IgnoreUpdateVersions = String.Empty Then
                My.Forms.frmMain.Settings.IgnoreUpdateVersions = strNewVersionString
            Else
                My.Forms.frmMain.Settings.IgnoreUpdateVersions &= ResourceStrings.GetString(2145153706) & strNewVersionString
            End If
        End If

    End Sub

    ''' <summary>
    ''' Proposes a file name made of the product name and the new version. Confirming the save
    ''' dialog sets DialogResult to OK, which closes this modal form and lets RunWorkerCompleted go
    ''' on to the download.
    ''' </summary>
    Private Sub DownloadButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DownloadButton.Click
        Try
            Me.SaveDialog.Title = ResourceStrings.GetString(2145144223) & My.Application.Info.Title & ResourceStrings.GetString(2145157085) & strNewVersionString
            Me.SaveDialog.FileName = Application.ProductName & ResourceStrings.GetString(2145157085) & strNewVersionString & ResourceStrings.GetString(2145144207)
            Me.SaveDialog.Filter = ResourceStrings.GetString(2145144308)
            If SaveDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                strNewFileSaveName = Me.SaveDialog.FileName
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Catch ex As Exception
            MsgBox(ResourceStrings.GetString(2145144279) & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on a background thread and only fills shared fields; e.Result is set to True only when
    ''' a matching manifest names a newer version, and stays Nothing otherwise, which CBool reads as
    ''' False.
    ''' </summary>
    Private Sub UpdateWorker_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles UpdateWorker.DoWork
        If e.Argument > 0 Then
            Thread.Sleep(e.Argument)
        End If
        ' Every failure inside one address, including a manifest with fewer than three lines where
        ' ReadLine returns Nothing, is swallowed by the outer Catch, and the next address is
        ' tried.
        For Each CurrentURL As String In UpdaterURL
            Try
                Dim bFatal As Boolean = False
                Dim request As WebRequest
                Dim response As WebResponse
                Dim data As Stream
                Dim reader As StreamReader
                ' The manifest address is the base address followed by the application title, with
                ' one resource string in the title replaced by another, and then a fixed suffix.
                CurrentURL = CurrentURL & My.Application.Info.Title.Replace(ResourceStrings.GetString(2145153706), ResourceStrings.GetString(2145144269)) & ResourceStrings.GetString(2145154737)

                request = WebRequest.Create(CurrentURL)
                response = request.GetResponse()
                data = response.GetResponseStream
                reader = New StreamReader(data)
                ' The first three manifest lines are, in order, the product title, the download
                ' URL and the new version string.
                strNewVersionTitle = reader.ReadLine.Trim
                strNewDownloadURL = reader.ReadLine.Trim
                strNewVersionString = reader.ReadLine.Trim
                ' Optional values are cleared for each address so that none carry over from a
                ' previous manifest or check. The MD5 values, the size and the contact address are
                ' not cleared here.
                strNewVersionInfo = String.Empty
                strNewVersionMoreInfoURL = String.Empty
                strNewUpgraderURL = String.Empty
                strOnlineDocumentationURL = String.Empty
                Try

                    ' The rest of the manifest is split into lines on three resource-string
                    ' separators. The loop below walks these lines as sections: a header line
                    ' selects a section, and the lines after it are consumed until a line that
                    ' starts or ends with the section marker strings.
                    Dim sUpdateSteps As String() = reader.ReadToEnd.Split(New String() {ResourceStrings.GetString(2145155367), ResourceStrings.GetString(2145144117), ResourceStrings.GetString(2145144125)}, StringSplitOptions.None)
                    For iINFO As Integer = 0 To sUpdateSteps.Length - 1
                        ' bCheck records whether the inner While consumed at least one line. If it
                        ' did, the index is stepped back one so that the For loop's increment
                        ' lands on the header that stopped the While, and that header is then
                        ' handled by Select Case.
                        Static bCheck As Boolean = False
                        bCheck = False
                        Select Case sUpdateSteps(iINFO).ToLower
                            Case ResourceStrings.GetString(2145144101)
                                iINFO += 1
                                ' A section header on the last line has no body, so parsing ends.
                                If iINFO >= sUpdateSteps.Length Then Exit For
                                While Not sUpdateSteps(iINFO).StartsWith(ResourceStrings.GetString(2145154763)) And Not sUpdateSteps(iINFO).EndsWith(ResourceStrings.GetString(2145154316))
                                    ' Each key is matched case-insensitively at the start of the
                                    ' line and removed with a text-compare Replace, leaving only
                                    ' its value.
                                    If sUpdateSteps(iINFO).ToLower.StartsWith(ResourceStrings.GetString(2145144104)) Then
                                        Try
                                            ' A size that cannot be converted to Long is fatal for
                                            ' this address: the flag makes the Catch below skip to
                                            ' the next address instead of using this manifest.
                                            lngNewFileSize = CLng(Replace(sUpdateSteps(iINFO), ResourceStrings.GetString(2145144104), String.Empty, 1, -1, CompareMethod.Text))
                                        Catch ex As Exception
                                            lngNewFileSize = 0
                                            bFatal = True
                                            Throw New Exception(ResourceStrings.GetString(2145144071) & ex.Message)
                                        End Try
                                    ElseIf sUpdateSteps(iINFO).ToLower.StartsWith(ResourceStrings.GetString(2145144161)) Then
                                        strContactEmail = Replace(sUpdateSteps(iINFO), ResourceStrings.GetString(2145144161), String.Empty, 1, -1, CompareMethod.Text)
                                    ElseIf sUpdateSteps(iINFO).ToLower.StartsWith(ResourceStrings.GetString(2145144155)) Then
                                        strNewVersionMoreInfoURL = Replace(sUpdateSteps(iINFO), ResourceStrings.GetString(2145144155), String.Empty, 1, -1, CompareMethod.Text)
                                    ElseIf sUpdateSteps(iINFO).ToLower.StartsWith(ResourceStrings.GetString(2145143988)) Then
                                        strNewUpgraderURL = Replace(sUpdateSteps(iINFO), ResourceStrings.GetString(2145143988), String.Empty, 1, -1, CompareMethod.Text)
                                    ElseIf sUpdateSteps(iINFO).ToLower.StartsWith(ResourceStrings.GetString(2145143979)) Then
                                        strNewFileMD5 = Replace(sUpdateSteps(iINFO), ResourceStrings.GetString(2145143979), String.Empty, 1, -1, CompareMethod.Text)
                                    ElseIf sUpdateSteps(iINFO).ToLower.StartsWith(ResourceStrings.GetString(2145143960)) Then
                                        strNewUpgraderMD5 = Replace(sUpdateSteps(iINFO), ResourceStrings.GetString(2145143960), String.Empty, 1, -1, CompareMethod.Text)
                                    ElseIf sUpdateSteps(iINFO).ToLower.StartsWith(ResourceStrings.GetString(2145144059)) Then
                                        strOnlineDocumentationURL = Replace(sUpdateSteps(iINFO), ResourceStrings.GetString(2145144059), String.Empty, 1, -1, CompareMethod.Text)
                                    End If
                                    iINFO += 1
                                    If Not bCheck Then bCheck = True
                                    If iINFO >= sUpdateSteps.Length Then Exit While
                                End While
                                If bCheck Then iINFO -= 1
                            ' Release-notes section: its lines are added to the notes until a
                            ' version line is reached that is not newer than the running version,
                            ' so only notes for unreleased versions are shown.
                            Case ResourceStrings.GetString(2145144030)
                                iINFO += 1
                                If iINFO >= sUpdateSteps.Length Then Exit For
                                While Not sUpdateSteps(iINFO).StartsWith(ResourceStrings.GetString(2145154763)) And Not sUpdateSteps(iINFO).EndsWith(ResourceStrings.GetString(2145154316))
                                    If sUpdateSteps(iINFO).StartsWith(ResourceStrings.GetString(2145143862)) Then
                                        Try
                                            ' A version line that cannot be parsed is not treated
                                            ' as a stop; the empty Catch lets it be added to the
                                            ' notes like ordinary text.
                                            If New Version(sUpdateSteps(iINFO).Replace(ResourceStrings.GetString(2145143862), String.Empty)) <= My.Application.Info.Version Then
                                                ' bCheck is cleared so the index is not stepped
                                                ' back; the For loop then moves past the old version
                                                ' line, and the lines after it match no section and
                                                ' are skipped.
                                                bCheck = False
                                                Exit While
                                            End If
                                        Catch ex As Exception
                                        End Try
                                    End If
                                    ' The line ending added here is the same resource string as
                                    ' the first split separator, which keeps the original line
                                    ' breaks.
                                    strNewVersionInfo &= sUpdateSteps(iINFO) & ResourceStrings.GetString(2145155367)
                                    iINFO += 1
                                    If Not bCheck Then bCheck = True
                                    If iINFO >= sUpdateSteps.Length Then Exit While
                                End While
                                If bCheck Then iINFO -= 1
                        End Select
                    Next
                Catch ex As Exception
                    ' Non-fatal parse errors are shown, and the three header values already read
                    ' are still checked below.
                    MsgBox(ResourceStrings.GetString(2145143870) & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                    If bFatal Then Continue For
                Finally
                    ' Each stream is closed in its own Try, so a failure closing one still lets
                    ' the others close.
                    Try
                        reader.Close()
                    Catch
                    End Try
                    Try
                        data.Close()
                    Catch
                    End Try
                    Try
                        response.Close()
                    Catch
                    End Try
                End Try


                ' Only a manifest for this product title ends the search over addresses. A title
                ' mismatch falls through to the next address.
                If My.Application.Info.Title = strNewVersionTitle Then
                    If My.Application.Info.Version >= New Version(strNewVersionString) Then
                        blnUpgraderOK = True
                    Else
                        e.Result = True
                    End If
                    Exit For
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the worker finishes. It decides whether to report, shows this
    ''' form, downloads and verifies the file, and optionally starts the upgrader. The Finally block
    ''' always restores the menu and label that CheckUpdates disabled.
    ''' </summary>
    Private Sub UpdateWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles UpdateWorker.RunWorkerCompleted
        Try
            If Not CBool(e.Result) Then
                ' Automatic checks that find nothing stay silent; user checks show either an
                ' up-to-date message or a failure message, depending on blnUpgraderOK.
                If blnForce Then
                    If blnUpgraderOK Then
                        MsgBox(ResourceStrings.GetString(2145143814) & Application.ProductName & ResourceStrings.GetString(2145143935), MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
                    Else
                        MsgBox(ResourceStrings.GetString(2145143916), MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
                    End If
                End If
                Exit Sub
            Else
                ' Versions listed in the ignore setting are skipped only for automatic checks.
                If Not blnForce AndAlso Array.IndexOf(My.Forms.frmMain.Settings.IgnoreUpdateVersions.Split(New String() {ResourceStrings.GetString(2145153706)}, StringSplitOptions.None), strNewVersionString) >= 0 Then Exit Sub
                ' In info-only mode the check stops here, after the manifest values (such as the
                ' documentation URL used in Finally) have been read, without showing this form.
                If blnOnlyInfo Then Exit Sub
                Beep()
                If strNewVersionInfo.Trim = String.Empty Then
                    strNewVersionInfo = ResourceStrings.GetString(2145143881)
                End If
            End If

            ' Check for new version TRUE
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Me.DetailsGroup.Visible = True
            Me.Size = Me.MinimumSize
            ' Anything other than OK, which only DownloadButton sets, aborts without downloading.
            If Not Me.ShowDialog() = Windows.Forms.DialogResult.OK Then Exit Sub


            ' Check MD5
            Dim md5 As String = MD5CalcFile(strNewFileSaveName)
            ' If the file already at the chosen path has the expected MD5, the download is
            ' skipped. Without an upgrader URL the user is only told; with one, a Yes jumps
            ' straight to the upgrader stage.
            If String.Compare(strNewFileMD5, md5, True) = 0 Then
                If strNewUpgraderURL = String.Empty Then
                    MsgBox(ResourceStrings.GetString(2145141677) & strNewVersionTitle & ResourceStrings.GetString(2145141735), MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
                Else
                    If MsgBox(ResourceStrings.GetString(2145141677) & strNewVersionTitle & ResourceStrings.GetString(2145141743), MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then GoTo GoOn
                End If
                Exit Sub
            End If

            Try
                ' The download shows its own progress window, uses a 30000 ms timeout and
                ' overwrites an existing file.
                My.Computer.Network.DownloadFile(strNewDownloadURL, strNewFileSaveName, String.Empty, String.Empty, True, 30000, True)
            Catch ex As Exception
                Try
                    ' A partial or cancelled download is removed so it cannot later pass the MD5
                    ' shortcut above.
                    System.IO.File.Delete(strNewFileSaveName)
                Catch
                End Try
                ' The exception message is compared with a resource string to choose between an
                ' exclamation message and a critical error message.
                If ex.Message = ResourceStrings.GetString(2145141564) Then
                    MsgBox(ResourceStrings.GetString(2145141530), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                Else
                    MsgBox(ResourceStrings.GetString(2145141601) & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                End If
                Exit Sub
            End Try

            Try
                Dim info As New System.IO.FileInfo(strNewFileSaveName)
                ' An exact size match is required before the MD5 is checked; a 0 in
                ' lngNewFileSize, which is what a failed size parse leaves, rejects any non-empty
                ' file.
                If info.Length <> lngNewFileSize Then
                    Try
                        System.IO.File.Delete(strNewFileSaveName)
                    Catch
                    End Try
                    MsgBox(ResourceStrings.GetString(2145141568) & lngNewFileSize & ResourceStrings.GetString(2145141378) & info.Length & ResourceStrings.GetString(2145141497), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                    Exit Sub
                Else
                    md5 = MD5CalcFile(strNewFileSaveName)
                    ' String.Compare returns non-zero on any mismatch, and VB reads non-zero as
                    ' True; an unreadable file makes MD5CalcFile return an empty string, which
                    ' also differs from a non-empty expected hash.
                    If String.Compare(strNewFileMD5, md5, True) Then
                        Throw New Exception(ResourceStrings.GetString(2145141309) & md5 & ResourceStrings.GetString(2145141293))
                    End If
                End If
            Catch ex As Exception
                MsgBox(ResourceStrings.GetString(2145141347) & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                Exit Sub
            End Try

            ' The more-info URL is only requested and the response closed; its content is not
            ' used, and any failure is ignored.
            If strNewVersionMoreInfoURL <> String.Empty Then
                Try
                    Dim request As WebRequest = WebRequest.Create(strNewVersionMoreInfoURL)
                    Dim response As WebResponse = request.GetResponse()
                    response.Close()
                Catch
                End Try
            End If

            ' Without an upgrader the user may only open the downloaded file's location; with one,
            ' a Yes starts the upgrade steps below.
            If strNewUpgraderURL = String.Empty Then
                If MsgBox(strNewVersionTitle & ResourceStrings.GetString(2145157085) & strNewVersionString & ResourceStrings.GetString(2145141323), MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    ShowDownloadedFile()
                End If
            Else
                If MsgBox(strNewVersionTitle & ResourceStrings.GetString(2145157085) & strNewVersionString & ResourceStrings.GetString(2145141236), MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
GoOn:
                    Dim UpdLocation As String = ResourceStrings.GetString(2145141053)
                    ' A cached upgrader is downloaded again unless its MD5 matches the manifest; a
                    ' matching copy skips straight to Checked.
                    If Not File.Exists(strNewUpgraderSaveName) Then
                    Else
                        md5 = MD5CalcFile(strNewUpgraderSaveName)
                        If String.Compare(strNewUpgraderMD5, md5, True) = 0 Then
                            GoTo Checked
                        End If
                    End If

                    Try
                        ' The cache folder may not exist on first use, and DownloadFile needs the
                        ' target folder to exist.
                        If Not Directory.Exists(Path.GetDirectoryName(strNewUpgraderSaveName)) Then
                            Directory.CreateDirectory(Path.GetDirectoryName(strNewUpgraderSaveName))
                        End If
                        My.Computer.Network.DownloadFile(strNewUpgraderURL, strNewUpgraderSaveName, String.Empty, String.Empty, True, 30000, True)
                    Catch ex As Exception
                        Try
                            System.IO.File.Delete(strNewUpgraderSaveName)
                        Catch
                        End Try
                        If ex.Message = ResourceStrings.GetString(2145141564) Then
                            MsgBox(ResourceStrings.GetString(2145141001) & UpdLocation, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                        Else
                            MsgBox(ResourceStrings.GetString(2145141083) & ex.Message & ResourceStrings.GetString(2145140911) & UpdLocation, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                        End If
                        ' When the upgrader cannot be obtained, the downloaded installer is shown
                        ' so the user can install it by hand.
                        ShowDownloadedFile()
                        Exit Sub
                    End Try

Checked:

                    Try
                        ' Checked again here because both paths reach Checked: the cached copy and
                        ' a fresh download.
                        md5 = MD5CalcFile(strNewUpgraderSaveName)
                        If String.Compare(strNewUpgraderMD5, md5, True) Then
                            Throw New Exception(ResourceStrings.GetString(2145141309) & md5 & ResourceStrings.GetString(2145141293))
                        End If

                        Dim parameters As String = String.Empty
                        Dim para As String
                        ' Rebuilds this process's command line so the upgrader can pass it on.
                        ' Arguments containing the separator resource string are wrapped in two
                        ' other resource strings; all others are followed by that separator.
                        For Each para In My.Application.CommandLineArgs
                            If para.Contains(ResourceStrings.GetString(2145153706)) Then
                                parameters &= ResourceStrings.GetString(2145140884) & para & ResourceStrings.GetString(2145140891)
                            Else
                                parameters &= para & ResourceStrings.GetString(2145153706)
                            End If
                        Next

                        ' The upgrader receives the product name, new version, install folder,
                        ' downloaded file, executable path, original arguments and this process's
                        ' ID. Using only disposes the Process object, while the started upgrader
                        ' keeps running.
                        Using Updater = System.Diagnostics.Process.Start(strNewUpgraderSaveName, ResourceStrings.GetString(2145140865) & Application.ProductName & ResourceStrings.GetString(2145140873) & strNewVersionString & ResourceStrings.GetString(2145140873) & Application.StartupPath & ResourceStrings.GetString(2145140873) & strNewFileSaveName & ResourceStrings.GetString(2145140873) & Application.ExecutablePath & ResourceStrings.GetString(2145140873) & parameters.Trim & ResourceStrings.GetString(2145140991) & CStr(Process.GetCurrentProcess().Id))
                        End Using

                        ' The application exits right after the upgrader starts.
                        Application.Exit()

                    Catch ex As Exception
                        MsgBox(ResourceStrings.GetString(2145140966) & ex.Message & ResourceStrings.GetString(2145140911) & UpdLocation, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                        ShowDownloadedFile()
                        Exit Sub
                    End Try


                End If
            End If

        Catch ex As Exception
            MsgBox(ResourceStrings.GetString(2145140940) & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        Finally
            ' Runs after every outcome, including early Exit Sub, so the documentation menu
            ' follows the last manifest read and the check controls are always usable again.
            My.Forms.frmMain.onlineDocumentationMenu.Visible = strOnlineDocumentationURL <> String.Empty
            My.Forms.frmMain.checkUpdateMenu.Enabled = True
            My.Forms.frmMain.checkUpdateMenu.Text = ResourceStrings.GetString(2145140764)
            My.Forms.frmOptions.CheckUpdateLabel.Enabled = True
            My.Forms.frmOptions.CheckUpdateLabel.Text = ResourceStrings.GetString(2145154061)
        End Try
    End Sub

    ''' <summary>
    ''' Launches the program named by a resource string, passing the saved file's path between two
    ''' resource strings; a missing file is reported with its path instead.
    ''' </summary>
    Private Sub ShowDownloadedFile()
        Try
            If IO.File.Exists(strNewFileSaveName) Then
                Process.Start(ResourceStrings.GetString(2145140850), ResourceStrings.GetString(2145140847) & strNewFileSaveName & ResourceStrings.GetString(2145140865))
            Else
                MsgBox(ResourceStrings.GetString(2145155311) & strNewFileSaveName, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            End If
        Catch exception As Exception
            MsgBox(ResourceStrings.GetString(2145140831) & exception.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the save dialog open when the chosen existing file is read-only, or when checking it
    ''' fails, so an unwritable path never reaches the download.
    ''' </summary>
    Private Sub SaveDialog_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveDialog.FileOk
        Try
            If File.Exists(Me.SaveDialog.FileName) Then
                Dim f As New FileInfo(Me.SaveDialog.FileName)
                If f.IsReadOnly Then
                    MsgBox(ResourceStrings.GetString(2145142695), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, ResourceStrings.GetString(2145142661))
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ResourceStrings.GetString(2145142773) & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ResourceStrings.GetString(2145142661))
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Returns the file's MD5 as upper-case hex without separators, or an empty string on any error
    ''' such as a missing or locked file. Callers compare the result case-insensitively, and an
    ''' empty result never equals a non-empty expected hash.
    ''' </summary>
    Public Function MD5CalcFile(ByVal strPath As String) As String

        Try
            'Instantiate MD5 Crypto Service provider
            Dim md5 As New MD5CryptoServiceProvider
            Dim fs As Stream = New FileStream(strPath, FileMode.Open, FileAccess.Read)

            'mdf5-hash berechnen
            Dim md5hash() As Byte = md5.ComputeHash(fs)
            fs.Close()
            fs = Nothing
            md5 = Nothing
            ' BitConverter writes each byte as two hex digits joined by separators; the Replace
            ' with a resource string removes them so the result can be compared with the
            ' manifest's hash.
            Return BitConverter.ToString(md5hash).ToUpper.Replace(ResourceStrings.GetString(2145142747), String.Empty)

        Catch ex As Exception
            Return String.Empty
        Finally
        End Try

    End Function

End Class
