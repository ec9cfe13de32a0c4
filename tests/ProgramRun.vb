Imports System.IO
Imports AnaGauges_Config

' The program's default form is one per thread and Configurator.ini is one per program folder, so
' the tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Copies the sample game folder to a temporary folder, names it in Configurator.ini beside the
''' program and shows the program's default frmStart. Dispose closes the form and removes both.
''' </summary>
Public Class ProgramRun
    Implements IDisposable

    Public ReadOnly LFSDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly Form As frmStart
    Private ReadOnly strConfig As String = Path.Combine(Global.AnaGauges_Config.My.MyProject.Application.Info.DirectoryPath, "Configurator.ini")

    Public Sub New()
        FileIO.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LFS"), LFSDir)
        File.WriteAllText(strConfig, "[Global]" & vbCrLf & "LFS_PATH=" & LFSDir & vbCrLf)
        Form = Global.AnaGauges_Config.My.MyProject.Forms.frmStart
        Form.Show()
    End Sub

    Public Function GaugesIni(ByVal folder As String) As String
        Return Path.Combine(LFSDir, "Gauges", folder, "gauges.ini")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
        File.Delete(strConfig)
        Directory.Delete(LFSDir, True)
    End Sub
End Class
