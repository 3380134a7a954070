Imports System.Reflection

''' <summary>
''' Runs a test in a folder of its own, holding its own copy of temp.mdb, and drives the program's
''' forms on the test's thread: clicks, waits that pump messages, and answers to message boxes.
''' </summary>
Public Class Driver
    Implements IDisposable

    ''' <summary>
    ''' A fresh random folder for each Driver, removed with everything in it by Dispose.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Read when each box is answered, so setting it before a click applies to every box that click
    ''' raises.
    ''' </summary>
    Public Answer As MsgBoxResult = MsgBoxResult.Yes
    ''' <summary>
    ''' An open box is seen on every tick until it closes; this set makes sure each box is recorded
    ''' and answered once.
    ''' </summary>
    Private ReadOnly answered As New HashSet(Of Form)
    ''' <summary>
    ''' A Windows Forms timer, so Tick runs on the UI thread whenever messages are pumped, including
    ''' inside a modal box's own loop.
    ''' </summary>
    Private WithEvents Answerer As New Timer With {.Interval = 20}
    Private ReadOnly startDirectory As String = Environment.CurrentDirectory

    Public Sub New()
        Directory.CreateDirectory(Folder)
        File.Copy(Path.Combine(Application.StartupPath, "temp.mdb"), Path.Combine(Folder, "temp.mdb"))
        ' Relative paths used by the program now resolve inside Folder, so each test works on its
        ' own copy of temp.mdb.
        Environment.CurrentDirectory = Folder
        Answerer.Start()
    End Sub

    ''' <summary>
    ''' Writes Config\Config.xml beside the exe, as a user's earlier Guardar configuración would.
    ''' </summary>
    Public Sub Configure(ByVal directorio As String)
        File.WriteAllText(Path.Combine(Application.StartupPath, "Config", "Config.xml"),
            "<?xml version=""1.0""?><Configuracion><Path>" & directorio & "</Path></Configuracion>")
    End Sub

    Public Function Show(Of T As {Form, New})() As T
        Dim form As New T()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Sub Click(ByVal control As Control)
        ' Invokes the protected OnClick by reflection, which raises Click as a user's click would,
        ' then pumps messages so the handlers can run.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Public Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim limit As Date = Date.Now.AddSeconds(60)
        While Not condition()
            ' After 60 seconds the test fails, listing every message box text recorded so far.
            If Date.Now > limit Then Throw New TimeoutException("Messages: " & String.Join(" | ", Messages))
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub

    Public Function FileIn(ByVal name As String, ByVal ParamArray lines() As String) As String
        Dim file As String = Path.Combine(Folder, name)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, String.Join(vbLf, lines) & vbLf)
        Return file
    End Function

    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' Boxes are found by the runtime's private type name, and their text is read from its
            ' private field msgbox_text.
            If box.GetType().Name = "MessageBoxForm" AndAlso answered.Add(box) Then
                SyncLock Messages
                    Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                End SyncLock
                ' Deferred with BeginInvoke so the box closes from its own loop; the cast holds
                ' because MsgBoxResult and DialogResult share their values, Yes being 6 in both.
                box.BeginInvoke(Sub() box.DialogResult = CType(Answer, DialogResult))
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Stop()
        ' Copied to a list first, because closing a form removes it from OpenForms.
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        ' Restored before the delete so later code does not resolve relative paths inside a
        ' removed folder.
        Environment.CurrentDirectory = startDirectory
        Directory.Delete(Folder, True)
    End Sub
End Class
