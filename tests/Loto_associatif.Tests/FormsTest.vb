Imports System.Reflection

''' <summary>
''' Each test starts from the default settings and new default instances of the forms, as at a first
''' start of the program, and drives the forms as a user does.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    ''' <summary>My.Forms of the program, whose default instances the forms use to reach each other.</summary>
    Private Shared ReadOnly MyForms As Object = GetType(Main).Assembly.GetType("Loto_associatif.My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)

    Protected ReadOnly Property Principal As Main
        Get
            Return MyForms.Main
        End Get
    End Property

    Protected ReadOnly Property Param As Frm_Param
        Get
            Return MyForms.Frm_Param
        End Get
    End Property

    Protected ReadOnly Property Partenaires As Sponsors
        Get
            Return MyForms.Sponsors
        End Get
    End Property

    ''' <summary>
    ''' The folder where Mono keeps the tests' saved settings, set before the settings are first
    ''' read, and emptied before each test so that none has saved settings.
    ''' </summary>
    Private Shared ReadOnly Dossier As String = Reglages()

    Private Shared Function Reglages() As String
        Dim chemin = IO.Path.Combine(IO.Path.GetTempPath(), "Loto_associatif.Tests")
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", chemin)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", chemin)
        Return chemin
    End Function

    ''' <summary>My.Settings of the program.</summary>
    Friend Shared ReadOnly Property Settings As Global.Loto_associatif.My.MySettings
        Get
            Return Global.Loto_associatif.My.MySettings.Default
        End Get
    End Property

    Protected Sub New()
        If IO.Directory.Exists(Dossier) Then IO.Directory.Delete(Dossier, True)
        Settings.Reload()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MyForms.Main = Nothing
        MyForms.Frm_Param = Nothing
        MyForms.Sponsors = Nothing
    End Sub

    ''' <summary>Raises an event of a control, form or dialog, as the user's action does.</summary>
    Protected Shared Sub Declencher(ByVal element As Object, ByVal evenement As String, Optional ByVal arguments As EventArgs = Nothing)
        element.GetType().GetMethod("On" & evenement, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(element, New Object() {If(arguments, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Does the action that opens a modal dialog, makes the given choice in it, and closes that
    ''' dialog with the given answer.
    ''' </summary>
    Protected Shared Sub Repondre(ByVal reponse As DialogResult, ByVal action As Action, Optional ByVal choix As Action(Of Form) = Nothing)
        Dim minuterie As New Timer With {.Interval = 200}
        AddHandler minuterie.Tick, Sub()
                                       Dim dialogue = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                       If dialogue Is Nothing Then Return
                                       minuterie.Stop()
                                       If choix IsNot Nothing Then choix(dialogue)
                                       dialogue.DialogResult = reponse
                                   End Sub
        minuterie.Start()
        action()
        minuterie.Dispose()
    End Sub

    ''' <summary>Raises Click on a control or menu item, as a mouse click does.</summary>
    Protected Shared Sub Clic(ByVal element As Object)
        Declencher(element, "Click")
    End Sub

    ''' <summary>The plain colour of a placeholder image, which tells the images apart.</summary>
    Protected Shared Function Teinte(ByVal image As Image) As Integer
        Return CType(image, Bitmap).GetPixel(0, 0).ToArgb()
    End Function
End Class
