Imports System.Reflection
Imports Xunit

Public Class AppTests
    ''' <summary>
    ''' With only these flags, lookups find non-public members only, and a public member would make
    ''' GetMethod or GetProperty return Nothing.
    ''' </summary>
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.NonPublic

    <Fact>
    Public Sub StartupCreatesMainFormWithLogo()
        Dim app As New Global.My.MyApplication()
        ' OnCreateMainForm must run before MainForm is read, because the form is only expected to
        ' be set by this call.
        GetType(Global.My.MyApplication).GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Dim form = GetType(Global.My.MyApplication).GetProperty("MainForm", Hidden).GetValue(app)
        Dim main = Assert.IsType(Of Global.WinPhone.Main)(form)
        Assert.NotNull(main.BackgroundImage)
    End Sub

    <Fact>
    Public Sub EveryResourceImageLoads()
        Dim count = 0
        ' Only non-public properties are scanned, so public Bitmap properties are neither checked
        ' nor counted.
        For Each p In GetType(Global.My.Resources.Resources).GetProperties(Hidden)
            If p.PropertyType Is GetType(System.Drawing.Bitmap) Then
                Dim image = CType(p.GetValue(Nothing), System.Drawing.Bitmap)
                ' The property name is the failure message, so a failing assert names the image
                ' that did not load.
                Assert.True(image IsNot Nothing AndAlso image.Width > 0, p.Name)
                count += 1
            End If
        Next
        ' Adding or removing an image also fails this test until the count is updated.
        Assert.Equal(18, count)
    End Sub
End Class
