Imports Xunit

Public Class MainSettingsTests

    <Fact>
    Public Sub SavedValuesAreReadBackByANewInstance()
        ' A fresh GUID cannot match any earlier saved port name, so a stale value cannot pass.
        Dim portName As String = Guid.NewGuid().ToString()
        ' Saving the inverse of the stored flag ensures Save writes a real change.
        Dim hexChecked As Boolean = Not New MainSettings().radHexChecked

        Dim settings As New MainSettings()
        settings.cmbPortNamesText = portName
        settings.radHexChecked = hexChecked
        settings.Save()

        Dim reread As New MainSettings()
        Assert.Equal(portName, reread.cmbPortNamesText)
        Assert.Equal(hexChecked, reread.radHexChecked)
    End Sub

End Class
