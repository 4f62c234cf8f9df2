Imports System.Reflection

''' <summary>
''' The tests check what the application object wires up at start and that Begruessung builds under
''' a culture that puts the month first.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MyApplication_startet_mit_Begruessung_und_Menue()
        ' OnCreateSplashScreen and OnCreateMainForm are non-public overrides, so they are called
        ' by reflection. The message loop never starts.
        Dim app = Global.WindowsApplication1.My.MyProject.Application
        Dim art = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        app.GetType().GetMethod("OnCreateSplashScreen", flags).Invoke(app, Nothing)
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        ' The properties are read through WindowsFormsApplicationBase with NonPublic flags because
        ' they are declared there and MainForm is not public.
        Assert.IsType(Of WindowsApplication1.Begruessung)(art.GetProperty("SplashScreen", flags).GetValue(app))
        Assert.IsType(Of WindowsApplication1.Menü)(art.GetProperty("MainForm", flags).GetValue(app))
    End Sub

    <Fact>
    Public Sub Begruessung_entsteht_auch_wo_der_Monat_vor_dem_Tag_steht()
        Dim kultur = Threading.Thread.CurrentThread.CurrentCulture
        ' en-US puts the month before the day, yet anfang and ende must still be 1 January 1920
        ' and 31 December 2050. Finally restores the culture so later tests on this thread keep
        ' their own.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Try
            Dim begruessung As New WindowsApplication1.Begruessung
            Assert.Equal(New Date(1920, 1, 1), begruessung.anfang)
            Assert.Equal(New Date(2050, 12, 31), begruessung.ende)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = kultur
        End Try
    End Sub

End Class
