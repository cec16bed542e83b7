''' <summary>
''' The search settings that frmHimoFind saves and restores (XmlFileSanpaiWeb).
''' </summary>
Public Class SettingsFileTests

    <Fact>
    Public Sub SavedSearchSettingsComeBack()
        ' A GUID in the name keeps concurrent runs from sharing a file, and the Finally removes it
        ' whether or not the asserts pass.
        Dim sFile As String = Path.Combine(Path.GetTempPath(), "SanpaiWebSetting_" & Guid.NewGuid().ToString("N") & ".xml")
        Try
            Dim oSave As New RALBETO.XmlFileSanpaiWeb
            oSave.FileName = sFile
            ' One value of each kind (date, decimal, full-width text, integer and Boolean) is
            ' written, then read back through a fresh instance, so a match shows the file
            ' round-trips and not merely that one object kept its fields.
            oSave.MdateSta = #2026/04/01#
            oSave.MnoSta = 12345678901D
            oSave.OrdnoEnd = "ＡＢ-99"
            oSave.Hcode = 12
            oSave.Trance = True
            oSave.WriteXmlFile()

            Dim oRead As New RALBETO.XmlFileSanpaiWeb
            oRead.FileName = sFile
            oRead.ReadXmlFile()
            Assert.Equal(#2026/04/01#, oRead.MdateSta)
            Assert.Equal(12345678901D, oRead.MnoSta)
            Assert.Equal("ＡＢ-99", oRead.OrdnoEnd)
            Assert.Equal(12, oRead.Hcode)
            Assert.True(oRead.Trance)
        Finally
            File.Delete(sFile)
        End Try
    End Sub

    <Fact>
    Public Sub UnreadableFileKeepsDefaults()
        Dim sFile As String = Path.Combine(Path.GetTempPath(), "SanpaiWebSetting_" & Guid.NewGuid().ToString("N") & ".xml")
        Try
            ' On malformed XML, ReadXmlFile returns without throwing, and the instance keeps its
            ' defaults: empty text and False.
            File.WriteAllText(sFile, "<broken")
            Dim oRead As New RALBETO.XmlFileSanpaiWeb
            oRead.FileName = sFile
            oRead.ReadXmlFile()
            Assert.Equal("", oRead.OrdnoSta)
            Assert.False(oRead.Trance)
        Finally
            File.Delete(sFile)
        End Try
    End Sub
End Class
