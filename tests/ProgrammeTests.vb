Imports System.Configuration

Public Class ProgrammeTests

    ' My.Settings donne la chaîne de connexion que Settings.Designer.vb fixe par défaut.
    <Fact>
    Public Sub LaChaineDeConnexionEstCelleDuConcepteur()
        Dim propriete = GetType(My.MySettings).GetProperty(NameOf(My.MySettings.Donnée_torchlight_IIConnectionString))
        Dim parDefaut = CType(propriete.GetCustomAttributes(GetType(DefaultSettingValueAttribute), False)(0), DefaultSettingValueAttribute)
        Assert.StartsWith("Data Source=(LocalDB)", parDefaut.Value)
        Assert.Equal(parDefaut.Value, My.Settings.Donnée_torchlight_IIConnectionString)
    End Sub

End Class
