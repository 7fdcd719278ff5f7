Public Class MainTests
    Inherits FormsTest

    <Fact>
    Sub Startup_form_is_Main_with_its_90_cells()
        Dim application As New Global.Loto_associatif.My.MyApplication()
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        application.GetType().GetMethod("OnCreateMainForm", flags).Invoke(application, Nothing)
        Dim fenetre As Form = application.GetType().GetProperty("MainForm", flags).GetValue(application)
        Assert.Same(Principal, fenetre)
        fenetre.Show()
        Assert.Equal(90, Principal.Label.Length)
        For i = 1 To 90
            Assert.Equal(CStr(i), Principal.Label(i - 1).Text)
            Assert.True(Principal.Label(i - 1).Visible)
        Next
    End Sub
End Class
