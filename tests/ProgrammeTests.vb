Imports System.Configuration
Imports System.Drawing
Imports System.Reflection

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

End Class
