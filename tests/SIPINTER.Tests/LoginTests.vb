''' <summary>The start: the login, then the main menu with the side menu by rights.</summary>
Public Class LoginTests

    <Fact> Public Sub UserReachesMenuWithOnlyHisEntries()
        BuatPengguna("uji_login", "rahasia", "198001012005011001", "0101", "0901", "1001")
        Assert.True(Masuk("uji_login", "rahasia"))
        Assert.Equal("198001012005011001", Pengguna(0))
        Assert.Equal("uji_login", Pengguna(1))
        ' A fresh main window, as the start runs it after the login (closing it would end the program).
        Dim m As New frm0_menu
        m.Show()
        Application.DoEvents()
        Assert.Contains("Penguji uji_login", m.Text)
        Assert.True(m.lbl14.Visible)
        Assert.True(m.lbl41.Visible)
        Assert.False(m.lbl15.Visible)
        Assert.False(m.lbl42.Visible)
        m.Hide()
    End Sub

    <Fact> Public Sub WrongPasswordIsRefused()
        BuatPengguna("uji_salah", "rahasia", "198001012005011002", "0101")
        Using j As New Jawab
            Assert.False(Masuk("uji_salah", "bukan"))
            Assert.Contains(j.Pesan, Function(p) p.Contains("salah"))
        End Using
    End Sub

End Class
