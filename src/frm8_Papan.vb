' Runs a queue display board: a timer polls the database for the current call and for today's
' per-service counts, updates the labels and scrolls a footer marquee. When the call row's marker
' column changes, Panggil builds a Windows Media Player playlist that speaks the service, the
' queue number and the desk, with SuaraRatusan handling numbers from 100 up. Waktu is the shared
' state that stops a call from being announced twice. Suara is refilled with clip paths at the
' start of every announcement, before any index is read. The other handlers swap arrow images,
' slide a URL panel, embed a YouTube video and end the application.
Imports MySql.Data.MySqlClient


Public Class frm8_Papan
    Dim tPapan As DataTable
    Dim tJumLayan, tSisaLayan As DataTable
    ''' <summary>
    ''' Last seen value of column h of the call row; any different value counts as a new call.
    ''' Because it starts empty, the first tick with a non-empty value announces the call already
    ''' stored.
    ''' </summary>
    Dim Waktu As String = ""
    ''' <summary>
    ''' Clip paths by index: 0 bell, 1–11 spoken numbers, 12 puluh, 13 belas, 14 the hundred clip,
    ''' 15 ratus, 16 layanan, 17 antrian, 18 kemeja. Service and desk numbers are spoken by indexing
    ''' this array with them directly.
    ''' </summary>
    Dim Suara(18) As String
    ''' <summary>
    ''' One player instance serves every announcement.
    ''' </summary>
    Dim Player As New WMPLib.WindowsMediaPlayer
    Dim RM As Resources.ResourceManager


    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Dim lay As Integer

        lblWatch.Text = TimeOfDay
        lblDate.Text = FormatDateTime(Now, DateFormat.ShortDate)

        Try
            tPapan = New DataTable
            ' Only row 0 is read. Columns are aliased a–h and read by position: 4 is the service
            ' name, 5 the queue number, 6 the desk, 7 the value compared with Waktu.
            SetTabelPG(tPapan, "SELECT l1 as a,l2 as b,l3 as c,l4 as d,l5 as e,l6 as f,l7 as g,l8 as h FROM layanan_papan")
            With tPapan
                If .Rows.Count <> 0 Then
                    If .Rows(0).Item(7).ToString <> Waktu Then
                        ' A service name outside these four leaves lay at 0, so Panggil would
                        ' index Suara(0), the bell clip, in the service slot.
                        Select Case .Rows(0).Item(4).ToString
                            Case "Kesekretariatan"
                                lay = 1
                            Case "Jabatan dan Penilaian Kinerja"
                                lay = 2
                            Case "Mutasi dan Pembinaan"
                                lay = 3
                            Case "Pengembangan Aparatur"
                                lay = 4
                        End Select
                        ' Waktu is updated before the announcement, so if Panggil throws, the
                        ' empty Catch swallows it and the next tick sees no change and does not
                        ' retry.
                        Waktu = .Rows(0).Item(7).ToString
                        lblCall1.Text = "Layanan " & .Rows(0).Item(4).ToString
                        lblCall2.Text = "Nomor Antrian " & .Rows(0).Item(5).ToString
                        lblCall3.Text = "Silahkan ke Meja " & .Rows(0).Item(6).ToString

                        ' A queue number of "0" still updates the labels but plays nothing.
                        If .Rows(0).Item(5).ToString <> "0" Then
                            Panggil(lay, .Rows(0).Item(5).ToString, .Rows(0).Item(6).ToString)
                        End If
                    End If
                End If
            End With


            tJumLayan = New DataTable
            ' Counts today's entries per service group: b counts all rows dated today, and c
            ' counts only those with laylay_menit above 0. The LEFT JOINs keep groups with no
            ' entries today, leaving b and c null for them. The date literal comes from the local
            ' clock as yyyy-MM-dd.
            SetTabelPG(tJumLayan, "SELECT laykel_id as a,jml as b,sisa as c FROM layanan_kel LEFT JOIN (SELECT laydet_laykel_id as id_isi, COUNT(laydet_laykel_id) as jml FROM (SELECT a.laylay_no,x.laydet_laykel_id FROM layanan_lay a, layanan_detil x WHERE a.laylay_laydet_id = x.laydet_id AND date(a.laylay_date) = '" & Format(DateValue(Now), "yyyy-MM-dd") & "') AS y GROUP BY laydet_laykel_id) isi ON laykel_id = id_isi LEFT JOIN (SELECT laydet_laykel_id as id_sisa, COUNT(laydet_laykel_id) as sisa FROM (SELECT a.laylay_no,x.laydet_laykel_id FROM layanan_lay a, layanan_detil x WHERE a.laylay_laydet_id = x.laydet_id AND date(a.laylay_date) = '" & Format(DateValue(Now), "yyyy-MM-dd") & "' AND a.laylay_menit > 0) AS y GROUP BY laydet_laykel_id) sisa ON laykel_id = id_sisa ORDER BY laykel_id")
            With tJumLayan
                If .Rows.Count <> 0 Then
                    For a As Integer = 0 To .Rows.Count - 1
                        ' Only group ids 1 to 4 have labels; rows for other ids are ignored.
                        Select Case .Rows(a).Item(0).ToString
                            Case "1"
                                on1.Text = GoInt(.Rows(a).Item(1).ToString)
                                ' The second label shows entries without laylay_menit above 0:
                                ' with b = 10 and c = 7 it shows 3.
                                si1.Text = GoInt(.Rows(a).Item(1).ToString) - GoInt(.Rows(a).Item(2).ToString)
                            Case "2"
                                on2.Text = GoInt(.Rows(a).Item(1).ToString)
                                si2.Text = GoInt(.Rows(a).Item(1).ToString) - GoInt(.Rows(a).Item(2).ToString)
                            Case "3"
                                on3.Text = GoInt(.Rows(a).Item(1).ToString)
                                si3.Text = GoInt(.Rows(a).Item(1).ToString) - GoInt(.Rows(a).Item(2).ToString)
                            Case "4"
                                on4.Text = GoInt(.Rows(a).Item(1).ToString)
                                si4.Text = GoInt(.Rows(a).Item(1).ToString) - GoInt(.Rows(a).Item(2).ToString)
                        End Select
                    Next
                End If
            End With

            ' Rotates the footer by one character per tick, so "AB * " becomes "B * A". An empty
            ' footer makes Right get length −1 and throw. The empty Catch absorbs that, as it does
            ' any error in this tick, and skips the tick's remaining steps.
            Dim prtama As String = Microsoft.VisualBasic.Left(lblFooter.Text, 1)
            Dim skedua As String = Microsoft.VisualBasic.Right(lblFooter.Text, Len(lblFooter.Text) - 1)
            lblFooter.Text = skedua & prtama


        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Lay and Mej serve as Suara indexes. Nom is read both as a number and, in the two-digit
    ''' branches, as text characters by position.
    ''' </summary>
    Private Sub Panggil(ByVal Lay As String, ByVal Nom As String, ByVal Mej As String)
        Dim a() As String
        ' Paths are rebuilt from LokasiSound on every call, so a change to it takes effect at the
        ' next announcement.
        Suara(0) = LokasiSound & "bell.mp3"
        Suara(1) = LokasiSound & "1.mp3"
        Suara(2) = LokasiSound & "2.mp3"
        Suara(3) = LokasiSound & "3.mp3"
        Suara(4) = LokasiSound & "4.mp3"
        Suara(5) = LokasiSound & "5.mp3"
        Suara(6) = LokasiSound & "6.mp3"
        Suara(7) = LokasiSound & "7.mp3"
        Suara(8) = LokasiSound & "8.mp3"
        Suara(9) = LokasiSound & "9.mp3"
        Suara(10) = LokasiSound & "10.mp3"
        Suara(11) = LokasiSound & "11.mp3"
        Suara(12) = LokasiSound & "puluh.mp3"
        Suara(13) = LokasiSound & "belas.mp3"
        Suara(14) = LokasiSound & "100.mp3"
        Suara(15) = LokasiSound & "ratus.mp3"
        Suara(16) = LokasiSound & "layanan.mp3"
        Suara(17) = LokasiSound & "antrian.mp3"
        Suara(18) = LokasiSound & "kemeja.mp3"
        ' A fresh playlist is created for each announcement and filled in speaking order.
        Dim playlist As WMPLib.IWMPPlaylist = Player.playlistCollection.newPlaylist("thePlaylist")

        ' Numbers from 100 up are built by SuaraRatusan. Numbers from 12 to 99 are spoken from
        ' their two digits. A tens digit of 1 gives
        ' "belas" (15 → 5, belas). A units digit of 0 gives "puluh" (20 → 2, puluh). Other numbers
        ' give tens, puluh, units (37 → 3, puluh, 7). Numbers 1 to 11 have their own clips.
        If CInt(Nom) > 99 Then
            ' Speaking order: layanan, service number, antrian, number clips, kemeja, desk number.
            ' For example, 215 puts 2, ratus, 5, belas between antrian and kemeja.
            Dim urut As New List(Of String) From {Suara(16), Suara(Lay), Suara(17)}
            urut.AddRange(SuaraRatusan(CInt(Nom)))
            urut.Add(Suara(18))
            ' The desk number indexes Suara directly, so only desks 1 to 11 map to number clips.
            urut.Add(Suara(Int(Mej)))
            For Each s As String In urut
                playlist.appendItem(Player.newMedia(s))
            Next
        ElseIf Int(Nom) > 11 Then
            If Mid(Nom, 1, 1) = "1" Then
                ReDim a(6)
                a(0) = Suara(16)
                a(1) = Suara(Lay)
                a(2) = Suara(17)
                a(3) = Suara(Int(Mid(Nom, 2, 1)))
                a(4) = Suara(13)
                a(5) = Suara(18)
                a(6) = Suara(Int(Mej))

                For b = 0 To 6
                    Dim mdia3 As WMPLib.IWMPMedia3 = CType(Player.newMedia(a(b)), WMPLib.IWMPMedia3)
                    playlist.appendItem(mdia3)
                Next
            ElseIf Mid(Nom, 2, 1) = "0" Then
                ReDim a(6)
                a(0) = Suara(16)
                a(1) = Suara(Lay)
                a(2) = Suara(17)
                a(3) = Suara(Int(Mid(Nom, 1, 1)))
                a(4) = Suara(12)
                a(5) = Suara(18)
                a(6) = Suara(Int(Mej))

                For b = 0 To 6
                    Dim mdia3 As WMPLib.IWMPMedia3 = CType(Player.newMedia(a(b)), WMPLib.IWMPMedia3)
                    playlist.appendItem(mdia3)
                Next
            Else
                ReDim a(7)
                a(0) = Suara(16)
                a(1) = Suara(Lay)
                a(2) = Suara(17)
                a(3) = Suara(Int(Mid(Nom, 1, 1)))
                a(4) = Suara(12)
                a(5) = Suara(Int(Mid(Nom, 2, 1)))
                a(6) = Suara(18)
                a(7) = Suara(Int(Mej))

                For b = 0 To 7
                    Dim mdia3 As WMPLib.IWMPMedia3 = CType(Player.newMedia(a(b)), WMPLib.IWMPMedia3)
                    playlist.appendItem(mdia3)
                Next
            End If

        Else
            ReDim a(5)
            a(0) = Suara(16)
            a(1) = Suara(Lay)
            a(2) = Suara(17)
            ' Numbers up to 11 play a single clip. The tick never passes "0" here because it skips
            ' that value.
            a(3) = Suara(Int(Nom))
            a(4) = Suara(18)
            a(5) = Suara(Int(Mej))

            For b = 0 To 5
                Dim mdia3 As WMPLib.IWMPMedia3 = CType(Player.newMedia(a(b)), WMPLib.IWMPMedia3)
                playlist.appendItem(mdia3)
            Next
        End If
        ' Assigning the playlist hands the finished sequence to the player.
        Player.currentPlaylist = playlist
    End Sub

    ''' <summary>
    ''' Builds the clips for 100 and up, hundreds first. 100 becomes the hundred clip, 111 becomes
    ''' hundred then 11, and 250 becomes 2, ratus, 5, puluh. The hundreds part indexes Suara
    ''' directly, so it comes out as a digit clip only while n is below 1000.
    ''' </summary>
    Private Function SuaraRatusan(ByVal n As Integer) As List(Of String)
        Dim h As New List(Of String)
        If n \ 100 = 1 Then
            h.Add(Suara(14))
        Else
            h.Add(Suara(n \ 100))
            h.Add(Suara(15))
        End If
        Dim s As Integer = n Mod 100
        ' A remainder of 0 matches no branch, so round hundreds end on the hundreds clip.
        If s >= 1 And s <= 11 Then
            h.Add(Suara(s))
        ElseIf s > 11 And s < 20 Then
            h.Add(Suara(s Mod 10))
            h.Add(Suara(13))
        ElseIf s >= 20 Then
            h.Add(Suara(s \ 10))
            h.Add(Suara(12))
            If s Mod 10 <> 0 Then h.Add(Suara(s Mod 10))
        End If
        Return h
    End Function
   
    Private Sub PicX_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PicX.MouseDown
        ' Loads the arrow image from the assembly's resources, disposing the previous image before
        ' the new one replaces it.
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowBlack")
    End Sub

    Private Sub PicX_MouseMove(sender As Object, e As System.EventArgs) Handles PicX.MouseMove
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowGray")
    End Sub

    Private Sub PicX_MouseLeave(sender As Object, e As System.EventArgs) Handles PicX.MouseLeave
        RM = New Resources.ResourceManager("SIPINTER.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        If PicX.Image IsNot Nothing Then PicX.Image.Dispose()
        PicX.Image = RM.GetObject("LeftArrowWhite")
    End Sub

    ''' <summary>
    ''' End stops the whole application at once.
    ''' </summary>
    Private Sub PicX_Click(sender As System.Object, e As System.EventArgs) Handles PicX.Click
        End
        Matiin()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Template for String.Format, where {0} receives the video id. The X-UA-Compatible meta
        ' asks the WebBrowser control for its newest rendering mode.
        Dim html As String = "<html><head>"
        html &= "<meta content='IE=Edge' http-equiv='X-UA-Compatible'/>"
        html &= "<iframe id='video' src= 'https://www.youtube.com/embed/{0}' width='420' height='250' frameborder='0' allowfullscreen></iframe>"
        html &= "</body></html>"

        ' The video id is the text after "v=", or else after the last "/", up to any "&", "?" or
        ' "#". For example, "…watch?v=abc" gives "abc". Any literal braces added to html must be
        ' doubled for String.Format.
        Dim vid As String = txtUrl.Text
        If vid.Contains("v=") Then vid = vid.Substring(vid.IndexOf("v=") + 2) Else vid = vid.Substring(vid.LastIndexOf("/"c) + 1)
        vid = vid.Split("&"c, "?"c, "#"c)(0)
        ' Assigning DocumentText loads the generated page into the embedded browser.
        WebBrowser1.DocumentText = String.Format(html, vid)


    End Sub

    ''' <summary>
    ''' Moving over the top bar collapses the URL panel to a 15-pixel strip. Moving over that strip
    ''' widens it to the text box plus 65 pixels, giving a slide-out URL entry.
    ''' </summary>
    Private Sub ptop_MouseMove(sender As Object, e As System.EventArgs) Handles pTop.MouseMove
        pURL.Width = 15
    End Sub

    Private Sub pURL_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pURL.MouseMove
        pURL.Width = txtUrl.Width + 65
    End Sub

    Private Sub frm8_Papan_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Dim tSetting As New DataTable
        SetTabelPG(tSetting, "SELECT sot as a,nipjab3 as b FROM setting")
        With tSetting
            If .Rows.Count <> 0 Then
                ' Footer text comes from column b of the first setting row. The trailing " * "
                ' separates the end from the start once the marquee rotates it.
                lblFooter.Text = .Rows(0).Item(1).ToString & " * "
            End If
        End With


        ' The timer starts only after the footer is set, so the first tick rotates the loaded
        ' text.
        Timer1.Enabled = True
        Timer1.Start()
    End Sub


    ''' <summary>
    ''' Closing the board ends the whole application with End.
    ''' </summary>
    Private Sub frm8_Papan_Closed(sender As Object, e As System.EventArgs) Handles Me.Closed
        End
    End Sub

    Private Sub pURL_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles pURL.Paint

    End Sub
End Class
