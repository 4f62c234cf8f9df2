Imports System.Reflection

Public Class StartTests

    <Fact>
    Public Sub MyApplication_startet_mit_Begruessung_und_Menue()
        Dim app = Global.WindowsApplication1.My.MyProject.Application
        Dim art = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        app.GetType().GetMethod("OnCreateSplashScreen", flags).Invoke(app, Nothing)
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Assert.IsType(Of WindowsApplication1.Begruessung)(art.GetProperty("SplashScreen", flags).GetValue(app))
        Assert.IsType(Of WindowsApplication1.Menü)(art.GetProperty("MainForm", flags).GetValue(app))
    End Sub

End Class
