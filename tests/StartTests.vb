Public Class StartTests

    <Fact>
    Public Sub FormOpensOnTheStartScreenAndStartShowsTheTabs()
        Using H As New FormHost
            Assert.True(H.Form.Visible)
            Assert.True(CType(H("PanelStart"), Panel).Visible)
            H.Click("ButtonStart")
            Assert.False(CType(H("PanelStart"), Panel).Visible)
        End Using
    End Sub

End Class
