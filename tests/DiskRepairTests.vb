' The forms share their default instances, the working folder and the registry, so the tests
' run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class DiskRepairTests
    ''' <summary>
    ''' Registry key under LocalMachine whose WriteProtect value the tests check after a run; a
    ''' missing key means nothing was written to it.
    ''' </summary>
    Private Const PolicyKey As String = "SYSTEM\CurrentControlSet\Control\StorageDevicePolicies"

    ' Mono's registry starts empty; give it the Control key that Windows always has.
    Shared Sub New()
        ' A fresh, uniquely named folder backs the registry for each test run, so values written
        ' by earlier runs never carry over.
        Dim store As String = Path.Combine(Path.GetTempPath(), "DiskRepairTests-" & Guid.NewGuid().ToString())
        Directory.CreateDirectory(Path.Combine(store, "LocalMachine", "system", "currentcontrolset", "control"))
        ' The shared constructor runs before any test instance exists, so the variable is set
        ' before the first access to Registry.LocalMachine.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", store)
    End Sub

    Public Sub New()
        ' xUnit builds a new instance for every test, so each test starts in its own empty working
        ' directory.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        ' Passing False means no exception when the key is already absent; every test therefore
        ' starts with no policy key.
        Registry.LocalMachine.DeleteSubKeyTree(PolicyKey, False)
    End Sub

    ''' <summary>
    ''' Exposes the protected OnCreateMainForm, so the test receives the same form the application
    ''' would create at startup.
    ''' </summary>
    Private Class MainFormApplication
        Inherits Disk_Repair.My.MyApplication
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>Runs the action, answering each CustomMsg it shows; returns each box's title and message.</summary>
    Private Shared Function Answering(ByVal pressOK As Boolean, ByVal action As Action) As List(Of String)
        Dim shown As New List(Of String)
        ' This timer only ticks while a message loop runs, such as the modal loop inside
        ' ShowDialog. Boxes are therefore answered while the action is still blocked in them,
        ' checked every 200 ms.
        Using ticker As New Timer With {.Interval = 200}
            AddHandler ticker.Tick,
                Sub()
                    ' ToList takes a snapshot first, because clicking a button can close a box and
                    ' change OpenForms during the loop. Hidden boxes are skipped, so a closed box
                    ' is not recorded twice.
                    For Each msg As CustomMsg In Application.OpenForms.OfType(Of CustomMsg)().Where(Function(f) f.Visible).ToList()
                        ' Each entry is "title|message", for example " Error Code: MS-201|No Disk
                        ' Selected."
                        shown.Add(msg.Text & "|" & msg.lblMessage.Text)
                        If pressOK Then msg.btnOK.PerformClick() Else msg.btnCancel.PerformClick()
                    Next
                End Sub
            ticker.Start()
            action()
        End Using
        Return shown
    End Function

    ''' <summary>The program's default main form on this thread, which DlgRepair reads and sets.</summary>
    Private Shared ReadOnly Property MainForm As frmMain
        Get
            Return Disk_Repair.My.MyProject.Forms.frmMain
        End Get
    End Property

    Private Shared Sub WaitForWorker(ByVal dlg As DlgRepair)
        ' The 60-second limit makes a stuck worker fail the assertions instead of hanging the
        ' whole run.
        Dim deadline As Date = Date.Now.AddSeconds(60)
        Do While dlg.bgWorkerDiskRepair.IsBusy AndAlso Date.Now < deadline
            ' DoEvents lets the worker's progress and completion handlers run on this thread;
            ' without it the dialog's labels would never change.
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        ' One more pass handles any messages still queued when the loop ends.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub MainWindowHasTheOptionAndBothButtons_AndCancelOpensNothing()
        Dim main As Form = New MainFormApplication().CreateMainForm()
        main.Show()
        Dim texts = main.Controls.Cast(Of Control)().Select(Function(c) c.Text).ToList()
        Assert.IsType(Of frmMain)(main)
        Assert.Contains(main.Controls.OfType(Of CheckBox)(), Function(c) c.Name = "chkregedit")
        Assert.Contains("Test Device", texts)
        Assert.Contains("Repair Device", texts)

        ' Pressing Cancel on the disk prompt should show exactly one box and write no script.
        Dim shown = Answering(False, Sub() DirectCast(main, frmMain).btnTestDevice.PerformClick())
        Assert.Single(shown)
        Assert.False(File.Exists("c:\GarroViaTemp\part.txt"))
        main.Close()
    End Sub

    <Fact>
    Public Sub RepairOfDisk1Succeeds_AndTheTickedOptionClearsWriteProtect()
        ' The default frmMain instance outlives each test, so its flag and checkbox are reset
        ' here.
        MainForm._TestPassed = False
        MainForm.chkregedit.Checked = True
        ' The dialog is never shown, yet the worker is awaited straight away, so the constructor
        ' itself starts the run.
        Dim dlg As New DlgRepair("1", False)
        WaitForWorker(dlg)
        Assert.Equal("Disk Repair Succeeded!", dlg.lblMessage.Text)
        Assert.True(MainForm._TestPassed)
        Dim script As String() = File.ReadAllLines("c:\GarroViaTemp\part.txt")
        Assert.Equal("select disk 1", script(0))
        Assert.Contains("active", script)
        Assert.Contains(File.ReadAllLines("Y:\Test_File.txt"), Function(line) line.StartsWith("Thank you"))
        Assert.Equal(0, Registry.LocalMachine.OpenSubKey(PolicyKey).GetValue("WriteProtect"))
        dlg.Close()

        ' Disk 1 keeps letter Y, so diskpart fails on disk 2 and Y: is not disk 2.
        MainForm._TestPassed = False
        Dim second As New DlgRepair("2", False)
        WaitForWorker(second)
        Assert.NotEqual("Disk Repair Succeeded!", second.lblMessage.Text)
        Assert.False(MainForm._TestPassed)
        second.Close()
    End Sub

    <Fact>
    Public Sub CompatibilityTestSucceeds_UntickedWritesNoRegistry_AndClosingRemovesTheScripts()
        MainForm.chkregedit.Checked = False
        ' With TestDevice set to True, the dialog runs the compatibility test instead of a repair.
        Dim dlg As New DlgRepair("2", True)
        WaitForWorker(dlg)
        Assert.Equal("Compatibility Test Succeeded!", dlg.lblMessage.Text)
        Assert.True(File.Exists("c:\GarroViaTemp\part_Test.txt"))
        Assert.DoesNotContain("active", File.ReadAllLines("c:\GarroViaTemp\part.txt"))
        Assert.Null(Registry.LocalMachine.OpenSubKey(PolicyKey))
        dlg.Close()
        Assert.False(File.Exists("c:\GarroViaTemp\part.txt"))
        Assert.False(File.Exists("c:\GarroViaTemp\part_Test.txt"))
    End Sub

    <Fact>
    Public Sub DiskNumberThatIsNotANumber_SaysNoDiskSelected_AndClosesTheDialog()
        Dim dlg As DlgRepair = Nothing
        ' "Disk No" is not a number. The OK press answers the error box, and the constructor
        ' disposes the dialog itself.
        Dim shown = Answering(True, Sub() dlg = New DlgRepair("Disk No", True))
        Assert.Equal({" Error Code: MS-201|No Disk Selected."}, shown)
        Assert.True(dlg.IsDisposed)
        Assert.False(File.Exists("c:\GarroViaTemp\part.txt"))
    End Sub

    <Fact>
    Public Sub MessageBoxOKSetsOKSelected_AndCancelClearsIt()
        Using msg As New CustomMsg
            ' The same box is shown twice, so OKSelected must reflect whichever button was pressed
            ' last.
            Answering(True, Sub() msg.ShowDialog())
            Assert.True(msg.OKSelected)
            Answering(False, Sub() msg.ShowDialog())
            Assert.False(msg.OKSelected)
        End Using
    End Sub
End Class
