Public Class Form1Tests

    <Fact>
    Public Sub OpensTheWindow()
        Using f As New Free_Otomechan.Form1()
            f.Show()
            Assert.True(f.P_Start.Visible)
            Assert.Equal("0", f.L_Monme.Text)
        End Using
    End Sub

End Class
