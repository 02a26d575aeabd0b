Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Lays a fresh copy of the shipped ApplConfig beside the executable that runs the tests, where
''' the program looks for it (Application.StartupPath), and disposes the main window afterwards.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly ConfigDir As String = Path.Combine(Application.StartupPath, "ApplConfig")

    ' As My.Application does before the first window.
    Shared Sub New()
        Application.SetCompatibleTextRenderingDefault(False)
    End Sub

    Protected Sub New()
        Dim shipped As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ApplConfig")
        Directory.CreateDirectory(ConfigDir)
        For Each sFile As String In Directory.GetFiles(shipped)
            File.Copy(sFile, Path.Combine(ConfigDir, Path.GetFileName(sFile)), True)
        Next
    End Sub

    ''' <summary>The main window as My.Application makes it, shown so that its Load runs.</summary>
    Protected Function MainForm() As Global.LessonsCalendar.frmMain
        Dim frm = Global.LessonsCalendar.My.MyProject.Forms.frmMain
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            frm.Dispose()
        Next
        Global.LessonsCalendar.My.MyProject.Forms.frmMain = Nothing
    End Sub
End Class
