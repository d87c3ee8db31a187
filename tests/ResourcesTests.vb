''' <summary>
''' Checks that all six tile bitmaps load at 32x32 pixels, both under the default culture and with
''' the shared resource culture set to de-DE.
''' </summary>
Public Class ResourcesTests
    Private Shared Function Tiles() As Drawing.Bitmap()
        Return {Global.My.Resources.blume_blau, Global.My.Resources.blume_gelb, Global.My.Resources.blume_gruen,
                Global.My.Resources.blume_lila, Global.My.Resources.blume_rot, Global.My.Resources.leer}
    End Function

    <Fact>
    Public Sub EachTileIsReadFromTheEmbeddedResources()
        ' Two reads must yield the same ResourceManager instance.
        Assert.Same(Global.My.Resources.ResourceManager, Global.My.Resources.ResourceManager)
        For Each tile In Tiles()
            Assert.Equal(New Drawing.Size(32, 32), tile.Size)
        Next
    End Sub

    <Fact>
    Public Sub CultureWithoutSatelliteFallsBackToTheNeutralTiles()
        Global.My.Resources.Culture = New Globalization.CultureInfo("de-DE")
        Try
            For Each tile In Tiles()
                Assert.Equal(New Drawing.Size(32, 32), tile.Size)
            Next
        Finally
            ' Culture is shared across tests, so it is reset even when an assertion fails.
            Global.My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
