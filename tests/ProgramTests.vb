''' <summary>
''' Checks startup, resource and settings behaviour through reflection, reaching non-public members
''' of the My namespace. A shared helper invokes non-public instance methods by name, which triggers
''' main-form creation and shutdown without running the application. The culture test changes shared
''' state and restores it in Finally so later tests see the default lookup.
''' </summary>
Public Class ProgramTests

    ''' <summary>
    ''' Searches non-public instance methods only; an unmatched name makes GetMethod return Nothing,
    ''' so Invoke throws.
    ''' </summary>
    Private Shared Sub CallProtected(target As Object, name As String)
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, Nothing)
    End Sub

    <Fact>
    Public Sub StartHandsOverForm1ShowingItsPicture()
        CallProtected(Global.My.Application, "OnCreateMainForm")
        Dim mainForm = GetType(Global.My.MyApplication).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim form = Assert.IsType(Of Form1)(mainForm.GetValue(Global.My.Application))
        Assert.NotNull(form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub EveryPictureComesFromTheEmbeddedResources()
        Dim count = 0
        For Each picture In GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)
            If picture.PropertyType Is GetType(System.Drawing.Bitmap) Then
                Assert.NotNull(picture.GetValue(Nothing))
                count += 1
            End If
        Next
        ' Only properties typed exactly as Bitmap are counted, so this total must track the image
        ' resources.
        Assert.Equal(50, count)
    End Sub

    <Fact>
    Public Sub ACultureWithoutPicturesFallsBackToTheSamePictures()
        Global.My.Resources.Culture = New System.Globalization.CultureInfo("fr-FR")
        Try
            Assert.NotNull(Global.My.Resources.GTA_v)
        Finally
            Global.My.Resources.Culture = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub AMissingNameGivesNothing()
        Assert.Null(Global.My.Resources.ResourceManager.GetObject("not a picture"))
    End Sub

    <Fact>
    Public Sub ShutdownSavesMySettings()
        Dim saved = False
        AddHandler Global.My.Settings.SettingsSaving, Sub() saved = True
        CallProtected(Global.My.Application, "OnShutdown")
        Assert.True(saved)
    End Sub
End Class
