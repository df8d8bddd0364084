''' <summary>
''' Invokes the application object's non-public OnCreateMainForm and OnShutdown through reflection,
''' then checks that the created main form shows the six resource images and that shutdown raises
''' the settings-saving event.
''' </summary>
Public Class ApplicationTest

    ''' <summary>
    ''' Protected members are non-public instance members, so reflection needs both flags to find
    ''' them.
    ''' </summary>
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Private Shared Sub CallProtected(ByVal name As String)
        GetType(My.MyApplication).GetMethod(name, Hidden).Invoke(My.Application, Nothing)
    End Sub

    <Fact>
    Public Sub MainFormShowsTheSixPictures()
        CallProtected("OnCreateMainForm")
        Dim form = CType(GetType(My.MyApplication).GetProperty("MainForm", Hidden).GetValue(My.Application), Form1)
        form.Show()
        ' Only image sizes are compared, in panel order, so swapping two same-sized images would
        ' still pass.
        Dim shown = form.FlowLayoutPanel1.Controls.Cast(Of PictureBox)().Select(Function(box) box.Image.Size)
        Dim pictures = {My.Resources.ki, My.Resources.kago1, My.Resources.ap1, My.Resources.ap2, My.Resources.ap11, My.Resources.bom}
        Assert.Equal(pictures.Select(Function(picture) picture.Size), shown)
        form.Close()
    End Sub

    <Fact>
    Public Sub ShutdownSavesTheSettings()
        Dim saved = False
        ' The lambda sets the captured flag only if OnShutdown saves the settings.
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        CallProtected("OnShutdown")
        Assert.True(saved)
    End Sub
End Class
