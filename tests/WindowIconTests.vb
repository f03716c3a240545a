''' <summary>
''' The windows' icons (TankaTyoseiView, KeihiTyoseiView, ItiranhyoListView system_ico): each program
''' kind's My.Resources icon loads from the assembly's resources and saves as an icon stream.
''' </summary>
Public Class WindowIconTests
    <Fact>
    Public Sub EachProgramKindIconLoadsAndSaves()
        Dim icons = {Global.DORVEVIA.Sentaku.My.Resources._1000, Global.DORVEVIA.Sentaku.My.Resources._1003,
                     Global.DORVEVIA.Sentaku.My.Resources._1006, Global.DORVEVIA.Sentaku.My.Resources._1007,
                     Global.DORVEVIA.Sentaku.My.Resources._1009, Global.DORVEVIA.Sentaku.My.Resources._1010,
                     Global.DORVEVIA.Sentaku.My.Resources._1014, Global.DORVEVIA.Sentaku.My.Resources._1015,
                     Global.DORVEVIA.Sentaku.My.Resources._1016, Global.DORVEVIA.Sentaku.My.Resources._1018}
        For Each icon In icons
            Using stream As New System.IO.MemoryStream
                icon.Save(stream)
                Assert.True(stream.Length > 0)
            End Using
        Next
    End Sub
End Class
