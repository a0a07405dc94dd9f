' Wipes and reformats a chosen disk through diskpart, then checks it by writing a test file to
' drive Y: and reading it back, while the dialog shows progress. The constructor validates the
' disk number and writes the diskpart scripts to a temporary folder. It then starts a
' BackgroundWorker that runs diskpart and the file test, and can also set a registry write-protect
' value. Every progress report goes through ProgressUpdate, which picks the images, starts Timer1
' in the 80–99 band and shows success at 100. If the read-back never reaches 100, Timer1 keeps
' advancing the bar until its tick limit and then shows the failure text.
Imports Microsoft.Win32
Imports System.IO

Public Class DlgRepair
    ''' <summary>
    ''' Disk index passed to diskpart, kept as a string; it must be non-empty and all digits or no
    ''' script is written.
    ''' </summary>
    Private _SelectedDiskNumber As String = ""
    ''' <summary>
    ''' Test mode leaves out the "active" command, writes a second script and makes the final
    ''' messages speak of compatibility rather than repair.
    ''' </summary>
    Private _TestDevice As Boolean = False
    ''' <summary>
    ''' Set to True by the worker only once the read-back test file contains its final line.
    ''' </summary>
    Public _Tested As Boolean = False
    Private TimerTicks As Integer = 0
    ''' <summary>
    ''' Starts at -1 so that the first advance of the bar comes on tick 7; after that it advances
    ''' every 6 ticks.
    ''' </summary>
    Private StepTicks As Integer = -1

#Region "Form Control"

    Public Property Tested() As Boolean
        Get
            Return _Tested
        End Get
        Set(ByVal value As Boolean)
            _Tested = value
        End Set
    End Property

    ''' <summary>
    ''' drag and the mouse offsets belong to the move handlers at the end of the class.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private GripDrag As Boolean
    Private InitialSizeX As Integer
    Private InitialSizeY As Integer
   
    ''' <summary>
    ''' The repair begins inside the constructor, so creating the dialog already starts diskpart.
    ''' The worker flags are set before CreateShellScript reports progress. The handle is created
    ''' first because Me.Invoke in the progress handler needs a window handle, even before the
    ''' dialog is shown.
    ''' </summary>
    Public Sub New(ByVal SelectedDiskNr As String, ByVal TestDevice As Boolean)
        InitializeComponent()
        _SelectedDiskNumber = SelectedDiskNr
        _TestDevice = TestDevice
        bgWorkerDiskRepair.WorkerSupportsCancellation = True
        bgWorkerDiskRepair.WorkerReportsProgress = True
        Me.CreateHandle()
        CreateShellScript()
    End Sub
    ''' <summary>
    ''' Create a script file containing commands for diskpart
    ''' and start the background worker that runs it
    ''' </summary>
    Private Sub CreateShellScript()
        Try
            ' The digit check also limits what is joined after "select disk". For example, "2"
            ' passes, while "", "2a" or "-1" go to the error branch.
            If _SelectedDiskNumber <> "" AndAlso _SelectedDiskNumber.All(AddressOf Char.IsDigit) Then
                bgWorkerDiskRepair.ReportProgress(20)
                ' The file is deleted and recreated before being opened for append, so the script
                ' holds only the lines written below.
                Dim strFPath As String = "c:\GarroViaTemp\part.txt"
                'Form delete file:
                If File.Exists(strFPath) Then
                    File.Delete(strFPath)
                End If
                'Create file at path:
                Directory.CreateDirectory("c:\GarroViaTemp")
                File.Create(strFPath).Dispose()
                Dim scriptWriter As New StreamWriter(strFPath, True)
                ' Order matters: clearing the read-only attribute must come before clean wipes the
                ' partition table. Letter Y is the drive the worker later writes its test file to.
                scriptWriter.WriteLine("select disk " & _SelectedDiskNumber)
                scriptWriter.WriteLine("attributes disk clear readonly")
                scriptWriter.WriteLine("clean")
                scriptWriter.WriteLine("create partition primary")
                scriptWriter.WriteLine("select partition 1")
                scriptWriter.WriteLine("format FS=EXFAT Quick")
                scriptWriter.WriteLine("assign letter Y")
                ' Only a repair run marks the new partition active.
                If _TestDevice = False Then
                    scriptWriter.WriteLine("active")
                End If
                scriptWriter.WriteLine("exit")
                scriptWriter.Close()
                ' The test script formats as NTFS and ends with a second clean, so the disk is
                ' left without partitions.
                If _TestDevice = True Then
                    Dim strFPath2 As String = "c:\GarroViaTemp\part_Test.txt"
                    'Form delete file:
                    If File.Exists(strFPath2) Then
                        File.Delete(strFPath2)
                    End If
                    'Create file at path:
                    Directory.CreateDirectory("c:\GarroViaTemp")
                    File.Create(strFPath2).Dispose()
                    Dim testScriptWriter As New StreamWriter(strFPath2, True)
                    testScriptWriter.WriteLine("select disk " & _SelectedDiskNumber)
                    testScriptWriter.WriteLine("attributes disk clear readonly")
                    testScriptWriter.WriteLine("clean")
                    testScriptWriter.WriteLine("create partition primary")
                    testScriptWriter.WriteLine("select partition 1")
                    testScriptWriter.WriteLine("format FS=NTFS Quick")
                    testScriptWriter.WriteLine("assign letter Y")
                    testScriptWriter.WriteLine("clean")
                    testScriptWriter.WriteLine("exit")
                    testScriptWriter.Close()
                End If
                bgWorkerDiskRepair.ReportProgress(30)
            Else

                ' The MS-201 message shows, and the dialog closes and returns before any worker is
                ' started.
                CustomMsg.btnCancel.Visible = False
                CustomMsg.CustomMessage = "No Disk Selected."
                CustomMsg.CustomText = " Error Code: MS-201"
                CustomMsg.ShowDialog()
                Me.Close()
                Exit Sub

            End If
            ' Progress values 40 and 50 bracket the worker start. Neither falls in any image band
            ' of ProgressUpdate, so they move only the bar and its label.
            bgWorkerDiskRepair.ReportProgress(40)
            bgWorkerDiskRepair.WorkerSupportsCancellation = True
            bgWorkerDiskRepair.WorkerReportsProgress = True
            bgWorkerDiskRepair.RunWorkerAsync()
            bgWorkerDiskRepair.ReportProgress(50)
            If frmMain.chkregedit.Checked = True Then SetRegistryItems()
        Catch ex As Exception
            ' On any failure here, cancellation is requested and MS-202 is shown, but the dialog
            ' stays open.
            bgWorkerDiskRepair.CancelAsync()
            CustomMsg.btnCancel.Visible = False
            CustomMsg.CustomMessage = "Error Occured On Create Shell Script. " & vbCrLf & ex.Message
            CustomMsg.CustomText = " Error Code: MS-202"
            CustomMsg.ShowDialog()
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Opens StorageDevicePolicies read-only. If the key is missing, it creates the key under
    ''' Control, then reopens it writable and stores WriteProtect as a DWORD 0. Returns True only
    ''' when that value was set. Any exception, for example from missing rights, is swallowed and
    ''' yields False.
    ''' </summary>
    Public Function SetRegistryItems() As Boolean
        Dim writeSucceeded As Boolean = False
        Try
            Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\StorageDevicePolicies", False)
            If key Is Nothing Then
                key = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control", True)
                key.CreateSubKey("StorageDevicePolicies").Close()
            End If
            Dim policiesKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\StorageDevicePolicies", True)
            If policiesKey IsNot Nothing Then
                policiesKey.SetValue("WriteProtect", 0)
                writeSucceeded = True
            End If
            ' Closing sits in its own Try so that a failed close cannot undo a result already
            ' recorded in writeSucceeded.
            Try
                If key IsNot Nothing Then key.Close()
                If policiesKey IsNot Nothing Then policiesKey.Close()
            Catch ex As Exception

            End Try
        Catch ex As Exception
        End Try
        Return writeSucceeded
    End Function
    ''' <summary>
    ''' Update the progress bar
    ''' </summary>
    ''' <param name="PercentageComplete"></param>
    ''' <remarks></remarks>
    Public Sub ProgressUpdate(ByVal PercentageComplete As String)
        Try
            ' A value that is not a number throws here, and the outer Catch drops the whole
            ' update. The bands below work like this: 20–39 shows red; 60–79 adds blue; 80–99 also
            ' arms Timer1; 100 or more is success.
            progressBar.Value = CInt(PercentageComplete)
            Dim progInteger As Integer = 0
            Try
                progInteger = CInt(PercentageComplete)
            Catch ex As Exception

            End Try
            If progInteger >= 20 And progInteger < 40 Then
                imgRed.Visible = True
            ElseIf progInteger >= 60 And progInteger < 80 Then
                imgRed.Visible = True
                imgBlue.Visible = True
            ElseIf progInteger >= 80 And progInteger < 100 Then
                Timer1.Enabled = True
                imgRed.Visible = True
                imgBlue.Visible = True
            ElseIf progInteger >= 100 Then
                ' This branch is the only success path. It flags frmMain._TestPassed, stops the
                ' timeout timer and shows the close button.
                frmMain._TestPassed = True
                Timer1.Enabled = False
                imgRed.Visible = True
                imgBlue.Visible = True
                imgGreen.Visible = True
                btnClose.Visible = True
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
                If _TestDevice = True Then
                    lblMessage.Text = "Compatibility Test Succeeded!"
                    imgSucceeded.Visible = True
                    imgSucceeded.BackgroundImage = My.Resources.ok_48
                    lblNote.Text = "Your Device Is Compatible for Repair."
                Else
                    lblMessage.Text = "Disk Repair Succeeded!"
                    imgSucceeded.Visible = True
                    imgSucceeded.BackgroundImage = My.Resources.ok_48
                    lblNote.Text = "Your Device Is Now Ready For Use."
                End If
                
            End If
            lblPercentCompleted.Text = PercentageComplete & "% Completed"
            Me.Refresh()
        Catch ex As Exception
        End Try
    End Sub
#Region "My BackGround Worker"
    ''' <summary>
    ''' Runs on a pool thread. CancellationPending is checked only after all the work ends, so a
    ''' cancel request never interrupts diskpart or the file test.
    ''' </summary>
    Private Sub bgWorkerDiskRepair_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgWorkerDiskRepair.DoWork
        BackGroundWorkerProcesses()
        If bgWorkerDiskRepair.CancellationPending = True Then
            e.Cancel = True
        End If
    End Sub
    Private Sub bgWorkerDiskRepair_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgWorkerDiskRepair.ProgressChanged
        Try
            ' The update is marshalled to the dialog's thread with Invoke, and any failure is
            ' ignored.
            Me.Invoke(CType(Sub() ProgressUpdate(e.ProgressPercentage.ToString()), Action))
        Catch ex As Exception
        End Try
    End Sub
    Private Sub bgWorkerDiskRepair_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgWorkerDiskRepair.RunWorkerCompleted
        ' MS-203 appears only if an exception escapes BackGroundWorkerProcesses, whose own Try
        ' blocks catch most failures.
        If Not e.Error Is Nothing Then
            CustomMsg.btnCancel.Visible = False
            CustomMsg.CustomMessage = "Error Occured On Repair. " & vbCrLf & e.Error.Message
            CustomMsg.CustomText = " Error Code: MS-203"
            CustomMsg.ShowDialog()
        ElseIf e.Cancelled Then
        End If

    End Sub
#End Region
    ''' <summary>
    ''' Here is where we run the diskpart script and check the device with a test file
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub BackGroundWorkerProcesses()
        Try
            ' Reporting 80 arms Timer1 through ProgressUpdate, so the timeout starts counting
            ' before diskpart even runs.
            bgWorkerDiskRepair.ReportProgress(60)
            Threading.Thread.Sleep(1200)
            bgWorkerDiskRepair.ReportProgress(80)
            'Run diskpart with the script in "c:\GarroViaTemp"
            Dim diskpart As Process = Process.Start(New ProcessStartInfo("diskpart", "/s ""c:\GarroViaTemp\part.txt""") With {.UseShellExecute = False, .CreateNoWindow = True})
            diskpart.WaitForExit()
            ' diskpart stops at the first command that fails, such as a letter Y that another volume
            ' holds. Y: is then not this disk, so no test file is written and the timer ends in failure.
            If diskpart.ExitCode <> 0 Then Exit Sub
            ' This extra fixed pause after diskpart has exited comes before Y: is touched.
            Threading.Thread.Sleep(8000)
            ''Test here if file can be copied.
            Try
                ' Any leftover test file is removed first, so the read-back sees only the lines
                ' written now.
                Dim strFPath2 As String = "Y:\Test_File.txt"
                'Form delete file:
                If File.Exists(strFPath2) Then
                    File.Delete(strFPath2)
                End If
                File.Create(strFPath2).Dispose()
                Using testFileWriter As New StreamWriter(strFPath2, True)
                    testFileWriter.WriteLine("This is a Test File created by NorleVo")
                    testFileWriter.WriteLine(" ")
                    testFileWriter.WriteLine("Please Donate a Coffee to me if you want to.")
                    testFileWriter.WriteLine("I am not funded at all, by donating a coffee it will help me to continue to supply everyone with free software like this. :)")
                    testFileWriter.WriteLine(" ")
                    testFileWriter.WriteLine("Thank you for using my software, visit me at www.norlevo.example for more applications like this.")
                End Using

                Dim strL As String = ""
                ' Success depends on finding the last written line, which triggers the 100 report.
                ' If Y: is missing or not writable, the inner Catch swallows the error silently,
                ' and only the timer can end the run, as a failure.
                Using fileIn As New StreamReader(strFPath2, True)
                    While fileIn.Peek <> -1

                        'read the next line
                        strL = fileIn.ReadLine
                        'look for the last line of the test file
                        If strL.Contains("Thank you") Then
                            bgWorkerDiskRepair.ReportProgress(100)
                            Tested = True
                        End If
                    End While
                End Using


            Catch ex As Exception

            End Try
        Catch ex As Exception
            ' This runs on the worker thread, so the controls and the message box are reached
            ' through the dialog's own thread.
            Me.Invoke(CType(Sub()
                                ' Reached when diskpart cannot be started or awaited. The
                                ' compatibility wording is used in both modes, and because Invoke
                                ' is synchronous, the worker waits until the message box is
                                ' dismissed.
                                lblMessage.Text = "Compatibility Test Failed!"
                                imgSucceeded.Visible = True
                                imgSucceeded.BackgroundImage = My.Resources.Delete
                                lblNote.Text = "Your Device Is NOT Compatible for Repair."
                                bgWorkerDiskRepair.CancelAsync()
                                CustomMsg.btnCancel.Visible = False
                                CustomMsg.CustomMessage = "Error Occured On Repair. " & vbCrLf & ex.Message
                                CustomMsg.CustomText = " Error Code: MS-204"
                                CustomMsg.ShowDialog()
                            End Sub, Action))
        End Try
        
    End Sub
    ''' <summary>
    ''' Each tick counts toward 120, and the next tick after that shows the failure in the Else
    ''' branch. For example, if no 100 report ever arrives, the bar creeps from 80 up to 99 and then
    ''' jumps to 100 with a failure message.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' TimerTicks is never reset, so the two-minute limit counts from the first time the
            ' timer was armed.
            If TimerTicks < 120 Then
                TimerTicks += 1
                StepTicks += 1
                Try
                    ' StepTicks starts at -1, so the bar moves on ticks 7, 13, ... 115. From 80
                    ' that is 19 steps, ending at 99, so the timer alone never reaches the success
                    ' branch at 100.
                    If StepTicks = 6 Then
                        ' Stepping through ProgressUpdate keeps the label in step, and values
                        ' 81–99 stay in the band that keeps Timer1 enabled.
                        ProgressUpdate((progressBar.Value + 1).ToString)
                        StepTicks = 0
                    End If
                Catch ex As Exception

                End Try
            Else
                If _TestDevice = True Then
                    ' Setting the bar directly, rather than through ProgressUpdate, keeps the success
                    ' branch from running.
                    progressBar.Value = 100
                    Me.Refresh()
                    Timer1.Enabled = False
                    lblMessage.Text = "Compatibility Test Failed!"
                    imgSucceeded.Visible = True
                    imgSucceeded.BackgroundImage = My.Resources.Delete
                    lblNote.Text = "Your Device Is NOT Compatible for Repair."
                    btnClose.Visible = True
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
                Else
                    ' The repair-mode timeout uses the same layout as the test branch, with
                    ' wording about access being denied.
                    progressBar.Value = 100
                    Me.Refresh()
                    Timer1.Enabled = False
                    lblMessage.Text = "Disk Repair Failed!"
                    imgSucceeded.Visible = True
                    imgSucceeded.BackgroundImage = My.Resources.Delete
                    lblNote.Text = "Your Device Could NOT Be Repaired At This Time" & vbCrLf & "Read / Write Access Denied. Please try again later."
                    btnClose.Visible = True
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
                End If
               
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Buttons And Methods"
    ''' <summary>
    ''' Delete the temporary script files
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteScriptFiles() Handles Me.FormClosing

        'Remove the temporary diskpart script files:
        Try
            ' Runs on FormClosing, whether the dialog closes through the button or otherwise. The
            ' temporary folder and the test file on Y: are left in place, and errors are ignored
            ' so closing goes ahead.
            Dim strFPath As String = "c:\GarroViaTemp\part.txt"
            'Form delete file:
            If File.Exists(strFPath) Then
                File.Delete(strFPath)
            End If
            Dim strFPath2 As String = "c:\GarroViaTemp\part_Test.txt"
            'Form delete file:
            If File.Exists(strFPath2) Then
                File.Delete(strFPath2)
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' The button is made visible only by the success branch or by the timeout.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

#End Region

    Private Sub DlgRepair_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' From here on, Timer1 runs only while ProgressUpdate sees a value from 80 to 99.
        Timer1.Enabled = False

    End Sub
#Region "Moving The GUI"

    ''' <summary>
    ''' Drags from the form's own surface, not from child controls. The cursor's offset from the
    ''' top-left corner is stored so the form does not jump to the cursor.
    ''' </summary>
    Private Sub DlgRepair_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub DlgRepair_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    ''' <summary>
    ''' Releasing any mouse button ends the drag.
    ''' </summary>
    Private Sub DlgRepair_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        drag = False
    End Sub
#End Region
End Class
