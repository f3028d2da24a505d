''' <summary>The module's rules that every screen rests on.</summary>
Public Class ModulTests

    ''' <summary>
    ''' xUnit builds a new instance for every test, so Siapkan runs before each one.
    ''' </summary>
    Public Sub New()
        Siapkan()
    End Sub

    <Fact> Public Sub CekOtoritasNeedsTheExactCode()
        ' The user holds codes "0101" and "0203", so "0203" passes while the longer "020301" and
        ' the prefix "02" both fail.
        BuatPengguna("uji_hak", "rahasia", "198001012005011003", "0101", "0203")
        Assert.True(CekOtoritas("uji_hak", "0203"))
        Assert.False(CekOtoritas("uji_hak", "020301"))
        Assert.False(CekOtoritas("uji_hak", "02"))
        Assert.False(CekOtoritas("uji_lain", "0203"))
    End Sub

    <Fact> Public Sub DatesAndNumbersAreSpelledInIndonesian()
        Assert.Equal("14 Maret 2023", SebutTanggal(New Date(2023, 3, 14)))
        Assert.Equal("1 Januari 2024", SebutTanggal("2024-01-01"))
        ' Terbilang's case and outer spaces are not fixed here, because Trim and LCase run before
        ' comparing.
        Assert.Equal("dua belas", LCase(Trim(Terbilang(12))))
        Assert.Equal("seratus sebelas", LCase(Trim(Terbilang(111))))
        Assert.Equal("seribu dua ratus lima puluh", LCase(Trim(Terbilang(1250))))
    End Sub

    <Fact> Public Sub DesimalTakesEmptyAsZero()
        ' Empty string, Nothing and DBNull all read as zero.
        Assert.Equal(0D, Desimal(""))
        Assert.Equal(0D, Desimal(Nothing))
        Assert.Equal(0D, Desimal(DBNull.Value))
        Assert.Equal(12.5D, Desimal("12.5"))
        Assert.Equal(7D, Desimal(7))
    End Sub

    <Fact> Public Sub SaveSQLKeepsQuotesAndBackslashes()
        Dim teks = "Jum'at C:\arsip\ 'x'"
        ' The escaped text goes into a SQL literal and must come back unchanged from the database.
        Assert.Equal(teks, Baca("SELECT '" & SaveSQL(teks) & "'::text AS a").Rows(0)(0))
    End Sub

    <Fact> Public Sub PasswordRoundTrip()
        For Each p In {"rahasia", "Pa'ss \ word", ""}
            ' Ciphertext holds no single quote, and the empty password also round-trips.
            Assert.DoesNotContain("'", enkrippass(p))
            Assert.Equal(p, dekrippass(enkrippass(p)))
        Next
        Assert.NotEqual("rahasia", enkrippass("rahasia"))
        ' Decrypting text that is not ciphertext only has to not throw.
        dekrippass("bukan sandi")
    End Sub

    <Fact> Public Sub EksekusiPGAnswersFalseOnFailingSql()
        Assert.False(EksekusiPG("UPDATE tabel_yang_tidak_ada SET x = 1", "uji"))
        ' An update that matches no rows still counts as success.
        Assert.True(EksekusiPG("UPDATE web_user SET user_mail = user_mail WHERE user_id = 'tidak_ada'", "uji"))
    End Sub

    <Fact> Public Sub EntryDataThenBukaTabelReadsBack()
        ' Emptying temp first makes the row count exactly two.
        EntryData("DELETE * FROM temp")
        EntryData("INSERT INTO temp (a,b) VALUES ('1','Satu')")
        ' The values bind to @p0 and @p1 in order, so the apostrophe is stored as is.
        EntryData("INSERT INTO temp (a,b) VALUES (@p0,@p1)", "2", "D'ua")
        Dim t As New DataTable
        BukaTabel(t, "SELECT a,b FROM temp ORDER BY a")
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("D'ua", t.Rows(1)("b"))
    End Sub

End Class
