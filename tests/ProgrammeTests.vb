' My.Application vit sur un seul fil : tous les tests passent sur le même.
<Assembly: CollectionBehavior(MaxParallelThreads:=1)>

Public Class ProgrammeTests

    ' My.Settings donne la chaîne de connexion que Settings.Designer.vb fixe par défaut.
    <Fact>
    Public Sub LaChaineDeConnexionEstCelleDuConcepteur()
        Dim propriete = GetType(My.MySettings).GetProperty(NameOf(My.MySettings.Donnée_torchlight_IIConnectionString))
        Dim parDefaut = CType(propriete.GetCustomAttributes(GetType(DefaultSettingValueAttribute), False)(0), DefaultSettingValueAttribute)
        Assert.StartsWith("Data Source=(LocalDB)", parDefaut.Value)
        Assert.Equal(parDefaut.Value, My.Settings.Donnée_torchlight_IIConnectionString)
    End Sub

    ' My.Resources donne chacune de ses 28 images, lues dans le jeu de ressources incorporé.
    <Fact>
    Public Sub ChaqueImageDesRessourcesSeCharge()
        Dim images = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(28, images.Count)
        For Each propriete In images
            Assert.NotNull(propriete.GetValue(Nothing))
        Next
    End Sub

    ' Lance le programme par My.Application.Run et ferme sa fenêtre principale dès qu'elle est ouverte ;
    ' rend cette fenêtre, et si My.Settings a été enregistré à la sortie.
    Private Shared Function LancerPuisFermer() As (Fenetre As Form, Enregistre As Boolean)
        Dim sauvegarde = False
        Dim surSauvegarde As SettingsSavingEventHandler = Sub() sauvegarde = True
        AddHandler My.Settings.SettingsSaving, surSauvegarde
        Dim fenetre As Form = Nothing
        Dim fermer As EventHandler = Nothing
        fermer = Sub()
                     RemoveHandler Application.Idle, fermer
                     fenetre = My.Application.OpenForms(0)
                     fenetre.Close()
                 End Sub
        AddHandler Application.Idle, fermer
        My.Application.Run(New String() {})
        RemoveHandler My.Settings.SettingsSaving, surSauvegarde
        Return (fenetre, sauvegarde)
    End Function

    ' My.Application ouvre la fenêtre principale avec son image de fond ; à sa fermeture, My.Settings est enregistré.
    <Fact>
    Public Sub LeProgrammeOuvreSaFenetreEtEnregistreLesParametresEnSortant()
        Dim sortie = LancerPuisFermer()
        Assert.IsType(Of Form1)(sortie.Fenetre)
        Assert.NotNull(sortie.Fenetre.BackgroundImage)
        Assert.True(sortie.Enregistre)
    End Sub

    ' Sans SaveMySettingsOnExit, la sortie n'enregistre pas My.Settings.
    <Fact>
    Public Sub SansSaveMySettingsOnExitLaSortieNEnregistreRien()
        My.Application.SaveMySettingsOnExit = False
        Try
            Assert.False(LancerPuisFermer().Enregistre)
        Finally
            My.Application.SaveMySettingsOnExit = True
        End Try
    End Sub

End Class
