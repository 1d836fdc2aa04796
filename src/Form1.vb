Option Compare Text
''' <summary>
''' Single-window tuner. All state lives in the fields below. The station list is three parallel
''' arrays built in Form1_Load, and presets, the last station and the volume persist in wrscon.txt.
''' </summary>
Public Class Form1
    Dim Station As String                        ' glowna zmienna nazwy strumienia
    ''' <summary>
    ''' Only indexes 1 to stationCount are used; index 0 is never filled.
    ''' </summary>
    Dim staturl(1000) As String                 ' tablica adresow URL
    ''' <summary>
    ''' After Form1_Load each entry holds the decorated, repeated scrolling text, not the bare name.
    ''' </summary>
    Dim namstat(1000) As String                 ' tablica nazw stacji
    ''' <summary>
    ''' Used only when building the scrolling text in Form1_Load.
    ''' </summary>
    Dim stateName(1000) As String               ' tablica nazw stanow
    ''' <summary>
    ''' Length of one decorated copy of the name. Timer1_Tick uses it as the repeat period.
    ''' </summary>
    Dim lennam(1000) As Integer                 ' tablica dlugosci nazw stacji
    ''' <summary>
    ''' Must not exceed 1000, the upper bound of the station arrays.
    ''' </summary>
    Dim stationCount As Integer                 ' liczba stacji
    ''' <summary>
    ''' 1-based index into the station arrays. The step buttons keep it within 1 to stationCount,
    ''' wrapping at both ends.
    ''' </summary>
    Dim acstat As Integer                       ' numer aktyw. stacji
    ''' <summary>
    ''' Counts presses of the step and volume buttons. The file is written on every fifth press.
    ''' </summary>
    Dim pressCount As Integer                   ' liczniki przegrywania danych do pliku                      
    ''' <summary>
    ''' 1 while the next preset button stores the current station instead of tuning. PictureBox3
    ''' shows when it is on.
    ''' </summary>
    Dim storeMode As Integer                    ' tryb ustawiania skrotow (zapamietywania)
    ''' <summary>
    ''' Only slots 1 to 11 are used. 0 means the slot is empty.
    ''' </summary>
    Dim presets(50) As Integer                  ' tabela skrotow
    ''' <summary>
    ''' Read from the file in Form1_Load and applied once to the player there.
    ''' </summary>
    Dim rvol As Integer                         ' kontrola przy naciskaniu + i -
    ''' <summary>
    ''' Scratch buffer for the repeated copies built in Form1_Load.
    ''' </summary>
    Dim nam As String                           ' nazwa stacji wzielta od razu 
    ''' <summary>
    ''' 1-based start of the 22-character window passed to Mid.
    ''' </summary>
    Dim scrollStart As Integer                  ' ile sie przesuwa w lewo
    ''' <summary>
    ''' Width of the scrolling window, also used by Timer1_Tick when the text wraps. The first wrap
    ''' fires at position Len - 21 and jumps to (wholeCopies + 1) * L - 17, where 17 is scrollWidth
    ''' - 5. These two positions are a whole number of copies apart, so the jump cannot be seen, and
    ''' the target is never below 6.
    ''' </summary>
    Dim scrollWidth As Integer
    ''' <summary>
    ''' Window title restored whenever the form is not minimized.
    ''' </summary>
    Dim namap As String                         ' nazwa Aplikacji
    ''' <summary>
    ''' Fills the station table, applies the saved presets, station and volume from wrscon.txt,
    ''' builds the scrolling text for every station and starts the active one. On the first run it
    ''' creates the file with empty presets.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must equal the highest index filled in staturl, namstat and stateName. Those arrays end
        ' at index 1000, so the list cannot grow past 1000 without enlarging them. The preset
        ' range check and the station bar also use this value.
        stationCount = 609  '------- LICZBA STACJI
        ' Fallback station when there is no file. It is overwritten by the saved value otherwise.
        acstat = 1          ' stacja bazowa
        ' Default volume for a missing file, or for a read that an error stopped before the third
        ' value. Otherwise the saved value replaces it before the player receives it.
        rvol = 50           ' poczatkow. ustaw. Volume
        ' Store mode starts off, so the first preset press after launch tunes to that slot and
        ' does not overwrite it.
        storeMode = 0       ' tryb ustaw skrotow na wylaczony
        ' The shared press count starts at zero on each launch, so the first periodic save of this
        ' run comes on the fifth step or volume press.
        pressCount = 0      ' licznik przegrywania danych do pliku
        ' Mid counts positions from 1, so the first window starts at the leading " -- " of the
        ' decorated text.
        scrollStart = 1     ' przesuw na lewo
        ' Width of the scrolling window in characters. Label1 has a fixed size, 300 by 33 px.
        scrollWidth = 22    ' do wyswietlania maksymalna liczba liter w jednej linii
        ' Seeds Rnd from the clock, so the random fallback station differs from run to run.
        Randomize()         ' do losowania stacji przy czyszczeniu 
        ' Captured before Timer1 starts replacing Me.Text while the window is minimized. It is the
        ' text put back when the window is restored.
        namap = Me.Text     ' pobranie nazwy Aplikacji
        ' An error anywhere between here and StationTable, such as no write access or an unreadable
        ' file, skips the rest of the file block. Presets, acstat or rvol already read before the
        ' error keep their values, and the rest keep their defaults. The handler stays in effect for
        ' the rest of this Sub.
        On Error GoTo StationTable
        ' FileExists returns False, which compares equal to 0, so this branch handles a missing
        ' file.
        If My.Computer.FileSystem.FileExists("wrscon.txt") = 0 Then ' przy pierwszym uruchomieniu
            ' Opening the writer creates wrscon.txt in the current directory, and End Using
            ' flushes and closes it before the station table is built. The presets array still
            ' holds its default zeros, so memory and the new file agree.
            Using writer As New System.IO.StreamWriter("wrscon.txt")
                ' Eleven empty preset slots.
                For I = 1 To 11
                    ' Zero is below the range of 1 to stationCount that the preset buttons accept,
                    ' so every slot written here stays empty until something is stored in it.
                    writer.WriteLine(0)
                Next I
                ' acstat still holds the fallback value 1 here, so a fresh file starts at the
                ' first station.
                writer.WriteLine(acstat)
                ' Writes the player's volume as it is at this moment, not rvol. On the first run
                ' rvol stays 50 and is applied to the player at the end of this Sub.
                writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)       ' volume
            End Using
        Else          ' zczytywanie nastroj. ze wzielonego pliku
            ' Read order must match the write order used by every save.
            Using reader As New System.IO.StreamReader("wrscon.txt")
                ' Reads in the same order every save writes: eleven presets, then the station,
                ' then the volume. Nothing reads past the thirteenth line, so any extra lines are
                ' ignored.
                For I = 1 To 11
                    ' Val gives 0 for a line with no leading number, and 0 counts as an empty
                    ' preset.
                    presets(I) = Val(reader.ReadLine)
                Next I
                ' No range check here. A value outside 1 to stationCount is replaced by a random
                ' station after the names are decorated.
                acstat = Val(reader.ReadLine)
                ' No range check. rvol sets both the player volume and the volume bar width at the
                ' end of this Sub.
                rvol = Val(reader.ReadLine)
            End Using
        End If
' Both the normal path and a file error continue here, so the station table is always built.
StationTable:
        '------------------------ ADRESY URL
        staturl(1) = "http://wbjc-sc.streamguys.org:80/"
        ' Index n in staturl, namstat and stateName describes the same station, so an entry added
        ' or removed must move in all three lists, and stationCount must change with it. Presets
        ' and the last station are saved as these indexes, so reordering the list changes what
        ' saved presets play. Entries may be direct streams or playlist files; both go straight into
        ' the player's URL.
        staturl(2) = "http://sc1.abacast.com:8290/"
        staturl(3) = "http://2733.live.streamtheworld.com:443/KCCNFM_SC"
        ' Stations 1 to 3 give a 1 px station bar. Station 4 is the first to widen it: 1 + Int(676
        ' / 609) = 1 + 1 = 2 px.
        staturl(4) = "http://kcck1.kirkwood.edu:8000/"
        staturl(5) = "http://2283.live.streamtheworld.com:80/KUFOAM_SC"
        ' This playlist URL also appears at entry 78 with another name and state, so two positions
        ' in the list play the same stream.
        staturl(6) = "http://www.pdatuner.com/091210/3614.m3u"
        staturl(7) = "http://1531.live.streamtheworld.com:443/WAOKAMDIALUP_SC"
        staturl(8) = "http://pubint.ic.llnwd.net/stream/pubint_klrefm"
        staturl(9) = "http://1731.live.streamtheworld.com:443/KMBZAM_SC"
        staturl(10) = "http://www.publicbroadcasting.net/wiaa/ppr/wiaa.m3u"
        staturl(11) = "http://130.160.176.235:8800/hd1hi"
        staturl(12) = "http://2353.live.streamtheworld.com:443/WDRVFM_SC"
        staturl(13) = "http://207.245.67.209:80/91FM"
        staturl(14) = "http://www.pdatuner.com/091210/9975.m3u"
        ' Same URL and same name as entry 14, and only the state differs, Utah there and Virginia
        ' here. Stepping between 14 and 15 hands the player the same URL again and changes only
        ' the scrolling text.
        staturl(15) = "http://www.pdatuner.com/091210/9975.m3u"
        staturl(16) = "http://2573.live.streamtheworld.com:80/KKCBFM_SC"
        staturl(17) = "http://1541.live.streamtheworld.com:443/WKRKFMDIALUP_SC"
        staturl(18) = "http://www.capradio.org/stream/kxpr.m3u"
        staturl(19) = "http://2093.live.streamtheworld.com:3690/KFTEFM_SC"
        staturl(20) = "http://66.225.205.8:8030/"
        staturl(21) = "http://8343.live.streamtheworld.com:443/KDFCFM_SC"
        ' Points at a single .mp3 file, not a station server. It goes to the player through URL in
        ' the same way as the live entries.
        staturl(22) = "http://ibiblio.org/trrs/trrintro.mp3"
        staturl(23) = "http://2233.live.streamtheworld.com:80/KKOHAM_SC"
        staturl(24) = "http://9233.live.streamtheworld.com:443/WCBSAMDIALUP_SC"
        staturl(25) = "http://2523.live.streamtheworld.com:80/KLENFM_SC"
        staturl(26) = "http://www.pdatuner.com/091210/14377.m3u"
        staturl(27) = "http://pba-ice.streamguys.org/news.m3u"
        staturl(28) = "http://classical-stream.iowapublicradio.org:8000/Classical.mp3"
        staturl(29) = "http://1681.live.streamtheworld.com:80/KGABAM_SC"
        staturl(30) = "http://3083.live.streamtheworld.com:3690/WHKAM_SC"
        staturl(31) = "http://mp3streamer.wuot.org:8000/wuothd2wide.m3u"
        staturl(32) = "http://2233.live.streamtheworld.com:3690/KCBSAMDIALUP_SC"
        staturl(33) = "http://2943.live.streamtheworld.com:8000/WXNTAM_SC"
        staturl(34) = "http://lpm.streamguys.tv/lpm128-2.m3u"
        staturl(35) = "http://www.pdatuner.com/091210/15072.m3u"
        staturl(36) = "http://opbmusic.org/media/opbmusic.m3u"
        staturl(37) = "http://www.pdatuner.com/091210/3504.m3u"
        staturl(38) = "http://2483.live.streamtheworld.com:3690/KNXAMDIALUP_SC"
        staturl(39) = "http://2453.live.streamtheworld.com:80/KXNTAMDIALUP_SC"
        staturl(40) = "http://wjab.streamguys.net:80/"
        staturl(41) = "http://1932.live.streamtheworld.com:443/WAXYAM_SC"
        staturl(42) = "http://www.pdatuner.com/091210/7463.m3u"
        staturl(43) = "http://2233.live.streamtheworld.com:80/KTSRFM_SC"
        staturl(44) = "http://www.publicbroadcasting.net/hppr/ppr/hppr.m3u"
        staturl(45) = "http://2523.live.streamtheworld.com:443/WILVFM_SC"
        staturl(46) = "http://www.pdatuner.com/091210/11588.m3u"
        staturl(47) = "http://2923.live.streamtheworld.com:443/WGKAAM_SC"
        staturl(48) = "http://2503.live.streamtheworld.com:80/KKNEAM_SC"
        staturl(49) = "http://www.pdatuner.com/091210/15073.m3u"
        staturl(50) = "http://69.12.217.101:8000/"
        staturl(51) = "http://wpr-ice.streamguys.net/wpr-music-96.m3u"
        staturl(52) = "http://3023.live.streamtheworld.com:443/WINDAM_SC"
        staturl(53) = "http://www.kdsj980.com/media/stubs/kdsj.m3u"
        staturl(54) = "http://streaming.azpm.org/kuaz48.mp3.m3u"
        staturl(55) = "http://2713.live.streamtheworld.com:80/KSFOAM_SC"
        staturl(56) = "http://www.pdatuner.com/091210/9976.m3u"
        ' Repeats the URL and name of entry 56. The two entries differ only in their state.
        staturl(57) = "http://www.pdatuner.com/091210/9976.m3u"
        staturl(58) = "http://1721.live.streamtheworld.com:443/KROFAM_SC"
        staturl(59) = "http://2473.live.streamtheworld.com:443/KNSSAM_SC"
        staturl(60) = "http://2473.live.streamtheworld.com:443/KUDLAM_SC"
        staturl(61) = "http://2923.live.streamtheworld.com:443/KHLAFM_SC"
        staturl(62) = "http://2133.live.streamtheworld.com:80/KTWOAM_SC"
        staturl(63) = "http://2503.live.streamtheworld.com:80/KSLRAM_SC"
        staturl(64) = "http://www.pdatuner.com/091210/8072.m3u"
        staturl(65) = "http://www.pdatuner.com/091210/747.m3u"
        staturl(66) = "http://www.pdatuner.com/091210/9978.m3u"
        ' Repeats the URL and name of entry 66. Only the state differs.
        staturl(67) = "http://www.pdatuner.com/091210/9978.m3u"
        staturl(68) = "http://www.pdatuner.com/091210/7342.m3u"
        staturl(69) = "http://www.pdatuner.com/091210/8013.m3u"
        staturl(70) = "http://am820.wnyc.org/wnycam"
        staturl(71) = "http://wksu1.streamguys.com:80/"
        staturl(72) = "http://www.pdatuner.com/091210/3497.m3u"
        staturl(73) = "http://shoutcast.kglt.net:8000/"
        staturl(74) = "http://2953.live.streamtheworld.com:443/WROLAM_SC"
        staturl(75) = "http://streamer.ectisp.net:8000/kbec.m3u"
        staturl(76) = "http://2893.live.streamtheworld.com:443/WNIVAM_SC"
        staturl(77) = "http://2633.live.streamtheworld.com:3690/KUADFM_SC"
        ' Same playlist URL as entry 6, but namstat and stateName give it a different name and
        ' state.
        staturl(78) = "http://www.pdatuner.com/091210/3614.m3u"
        staturl(79) = "http://cms.stream.publicradio.org/cms.mp3"
        staturl(80) = "http://wprhqstream1.uwyo.edu:8000/wpr.m3u"
        staturl(81) = "http://cpr2.streamguys.net/wguc"
        staturl(82) = "http://www.pdatuner.com/091210/6156.m3u"
        staturl(83) = "http://6693.live.streamtheworld.com:3690/KCGYFM_SC"
        staturl(84) = "http://74.202.111.236:3030/"
        staturl(85) = "http://mediai1.gpb.org/live.m3u"
        staturl(86) = "http://listen.uark.edu:8830/"
        staturl(87) = "http://64.62.252.134:4040/"
        staturl(88) = "http://tres.kfai.org:8000/"
        staturl(89) = "http://1651.live.streamtheworld.com:80/WBALAM_SC"
        staturl(90) = "http://www.pdatuner.com/091210/7776.m3u"
        staturl(91) = "http://www.pdatuner.com/091210/14516.m3u"
        staturl(92) = "http://media.kfnn.com:8000/"
        staturl(93) = "http://1842.live.streamtheworld.com:443/WIBCFM_SC"
        staturl(94) = "http://208.70.184.33:8048/"
        staturl(95) = "http://sc1.sjc.llnw.net:80/stream/riosal_kbaq"
        staturl(96) = "http://www.pdatuner.com/091210/7345.m3u"
        staturl(97) = "http://netcast.kfjc.org:8976/"
        staturl(98) = "http://www.ksco.com/images/stories/shows/ksco.m3u"
        staturl(99) = "http://www.kpfa.org/streams/kpfa_64k.m3u"
        ' Station 100 sets the station bar to 1 + Int(16900 / 609) = 1 + 27 = 28 px.
        staturl(100) = "http://www.wgca.org/themix-high.m3u"
        ' A .wvx playlist. No entry's type is checked before it reaches the player, so playlists,
        ' files and streams all go through URL the same way.
        staturl(101) = "http://kdcr.dordt.edu/programming/webcast.wvx"
        staturl(102) = "http://www.wbhm.org/songs/live_stream.mp3"
        staturl(103) = "http://www.pdatuner.com/091210/8093.m3u"
        staturl(104) = "http://news-stream.iowapublicradio.org:8000/News.mp3"
        staturl(105) = "http://amber.streamguys.com:4350/"
        staturl(106) = "http://2943.live.streamtheworld.com:80/WJIMAM_SC"
        staturl(107) = "http://www.pdatuner.com/091210/9977.m3u"
        ' Repeats the URL and name of entry 107. Only the state differs.
        staturl(108) = "http://www.pdatuner.com/091210/9977.m3u"
        staturl(109) = "http://sc1.abacast.com:8246/"
        staturl(110) = "http://2463.live.streamtheworld.com:80/KOWBAM_SC"
        staturl(111) = "http://linux10.cs.uaf.edu:8000/kuac64mono"
        staturl(112) = "http://1521.live.streamtheworld.com:443/WWJAMDIALUP_SC"
        staturl(113) = "http://9223.live.streamtheworld.com:80/WXYTFMDIALUP_SC"
        staturl(114) = "http://wber.monroe.edu/wber-high.m3u"
        staturl(115) = "http://www.pdatuner.com/091210/14442.m3u"
        staturl(116) = "http://www.pdatuner.com/091210/9186.m3u"
        staturl(117) = "http://live.str3am.com:2430/kalw"
        staturl(118) = "http://2453.live.streamtheworld.com:80/KMOXAMDIALUP_SC"
        staturl(119) = "http://2513.live.streamtheworld.com:3690/KFMBAM_SC"
        staturl(120) = "http://2223.live.streamtheworld.com:80/KMAXFM_SC"
        staturl(121) = "http://www.pdatuner.com/091210/3589.m3u"
        staturl(122) = "http://netcaster.wtccfm.org:8000/"
        staturl(123) = "http://www.pdatuner.com/091210/3568.m3u"
        staturl(124) = "http://s2.viastreaming.net:7630/"
        staturl(125) = "http://2233.live.streamtheworld.com:3690/KDKAAMDIALUP_SC"
        staturl(126) = "http://www.kuci.org/128mp3stream.m3u"
        staturl(127) = "http://www.publicbroadcasting.net/kios/ppr/kios.m3u"
        staturl(128) = "http://www.ophanim.net:7090/"
        staturl(129) = "http://www.pdatuner.com/091210/4810.m3u"
        staturl(130) = "http://wpln.streamguys.org/wplnam.mp3.m3u"
        staturl(131) = "http://kazuaudio.csumb.edu/live128.m3u"
        staturl(132) = "http://1081.live.streamtheworld.com:3690/KPRZAM_SC"
        staturl(133) = "http://174.37.86.106:8000/"
        staturl(134) = "http://www.kvsc.org/listen/broadband.m3u"
        staturl(135) = "http://66.21.27.202:80/"
        staturl(136) = "mms://nick11.surfernetwork.com/KMRY"
        staturl(137) = "http://streaming.koop.org:8508/"
        staturl(138) = "http://shout.wcbufm.org:8005/"
        staturl(139) = "http://pubint.ic.llnwd.net/stream/pubint_krwg.m3u"
        staturl(140) = "http://stream.wusb.stonybrook.edu:8090/"
        staturl(141) = "http://wmfo-duke.orgs.tufts.edu:8000/"
        staturl(142) = "http://audio.birach.com:9010/"
        staturl(143) = "http://129.93.42.12:8000/listen.m3u"
        staturl(144) = "http://129.25.22.28:8000/listen.m3u"
        staturl(145) = "http://2223.live.streamtheworld.com:80/KTKZAM_SC"
        staturl(146) = "http://wshu.streamguys.org/wshu-news.m3u"
        staturl(147) = "http://www.pdatuner.com/091210/3391.m3u"
        staturl(148) = "http://188.165.20.29:8004/"
        staturl(149) = "http://wpln.streamguys.org/wplnfm.mp3.m3u"
        staturl(150) = "http://66.194.234.126:8004"
        staturl(151) = "http://3153.live.streamtheworld.com:443/WKDQFM_SC"
        staturl(152) = "http://www.publicbroadcasting.net/wrkf/ppr/wrkf.m3u"
        staturl(153) = "http://1671.live.streamtheworld.com:443/WFGRFM_SC"
        staturl(154) = "http://96.31.83.87:8043"
        staturl(155) = "http://war.str3am.com:7880/wdiy_7880"
        staturl(156) = "http://ruby.streamguys.com:5480/live.m3u"
        staturl(157) = "http://www.wntn.com/wntn.m3u"
        staturl(158) = "http://pubint.ic.llnwd.net/stream/pubint_wfit"
        staturl(159) = "http://129.252.184.221:8000/"
        staturl(160) = "http://kanga.college.columbia.edu:8000/"
        staturl(161) = "http://68.69.54.17:8000/stream/1/"
        staturl(162) = "http://vprbbc.streamguys.net:80/vprbbc24.mp3"
        staturl(163) = "http://pvweb.smcvt.edu:8500/"
        staturl(164) = "http://pubint.ic.llnwd.net/stream/pubint_wliu"
        staturl(165) = "http://www.publicbroadcasting.net/kunm/ppr/kunm.m3u"
        staturl(166) = "http://2503.live.streamtheworld.com:80/KEANFM_SC"
        staturl(167) = "http://1721.live.streamtheworld.com:443/WGBFFM_SC"
        staturl(168) = "http://platform.publicbroadcasting.net/wncw/media/Misc/128K.m3u"
        staturl(169) = "http://2773.live.streamtheworld.com:80/KTDYFM_SC"
        staturl(170) = "http://wxxi.org/podcast/am-hi.m3u"
        staturl(171) = "http://146.201.215.226:8000/891.m3u"
        staturl(172) = "http://www.pdatuner.com/091210/8030.m3u"
        staturl(173) = "http://www.pdatuner.com/091210/3436.m3u"
        staturl(174) = "http://war.str3am.com:7590/"
        staturl(175) = "http://wamu.org/streams/live/1/live.m3u"
        staturl(176) = "http://www.pdatuner.com/091210/3546.m3u"
        staturl(177) = "http://streaming.witr.rit.edu:8000/live.m3u"
        staturl(178) = "http://www.uvm.edu/~wruv/wruv128.m3u"
        staturl(179) = "http://9313.live.streamtheworld.com:3690/WBZAMDIALUP_SC"
        staturl(180) = "http://pubint.ic.llnwd.net/stream/pubint_wyso.m3u"
        staturl(181) = "http://hannibal.ucs.indiana.edu:8080/wiuxlow.m3u"
        staturl(182) = "http://130.166.82.184:8000/"
        staturl(183) = "http://tic3.b2netsolutions.com:8000/"
        staturl(184) = "http://www.pdatuner.com/091210/4497.m3u"
        staturl(185) = "http://www.pbnradio.com/listen/praisebroadcastingMP3.m3u"
        staturl(186) = "http://2183.live.streamtheworld.com:80/KIGNFM_SC"
        staturl(187) = "http://wxxi.org/podcast/wrur-hi.m3u"
        staturl(188) = "http://2223.live.streamtheworld.com:443/WFEDAM_SC"
        staturl(189) = "http://www.pdatuner.com/091210/11334.m3u"
        staturl(190) = "http://streaming3.osu.edu:8010/"
        staturl(191) = "http://2893.live.streamtheworld.com:80/KKHTFM_SC"
        staturl(192) = "http://131.230.242.37:8000/listen.m3u"
        staturl(193) = "http://2463.live.streamtheworld.com:80/KXLBFM_SC"
        staturl(194) = "http://edgev1.den.echo.liquidcompass.net/KTTHAMMP3"
        staturl(195) = "http://1541.live.streamtheworld.com:443/WBBMAMDIALUP_SC"
        staturl(196) = "http://stream.publicbroadcasting.net/production/mp3/wbfo/local-wbfo-1027553.mp3"
        staturl(197) = "http://9213.live.streamtheworld.com:443/WKXWFM_SC"
        staturl(198) = "http://audio.kuer.org:8000/high.m3u"
        ' Repeats the URL and name of entry 198. Only the state differs.
        staturl(199) = "http://audio.kuer.org:8000/high.m3u"
        ' Station 200 gives a station bar of 1 + Int(33800 / 609) = 1 + 55 = 56 px.
        staturl(200) = "http://s9.viastreaming.net:7900/"
        staturl(201) = "http://1852.live.streamtheworld.com:443/WFNIAM_SC"
        staturl(202) = "http://2923.live.streamtheworld.com:80/WSOCFMDIALUP_SC"
        staturl(203) = "http://www.pdatuner.com/091210/2378.m3u"
        staturl(204) = "http://2283.live.streamtheworld.com:3690/KTRRFM_SC"
        staturl(205) = "http://3143.live.streamtheworld.com:80/WYRKFM_SC"
        staturl(206) = "http://97.91.79.206:8000/"
        staturl(207) = "http://kosu.org/wp-content/themes/KOSU/audio/KOSU-1.m3u"
        staturl(208) = "http://www.pdatuner.com/091210/7338.m3u"
        staturl(209) = "http://75.102.43.194/kwmu1"
        staturl(210) = "http://75.102.43.195/kwmu2"
        staturl(211) = "http://stream0.wfmu.org/freeform-128k"
        staturl(212) = "http://1842.live.streamtheworld.com:443/WYXBFM_SC"
        staturl(213) = "http://kmuw-streamer.wichita.edu:8000/kmuw.m3u"
        staturl(214) = "http://1671.live.streamtheworld.com:443/WGNAFM_SC"
        staturl(215) = "http://www.pdatuner.com/091210/15083.m3u"
        staturl(216) = "http://1591.live.streamtheworld.com:80/WQUSFM_SC"
        staturl(217) = "http://www.pdatuner.com/091210/14430.m3u"
        staturl(218) = "http://www.pdatuner.com/091210/5959.m3u"
        staturl(219) = "http://mp3.wusf.usf.edu:8000/"
        staturl(220) = "http://2953.live.streamtheworld.com:443/WCRZFM_SC"
        staturl(221) = "http://wusfhd2.wusf.usf.edu:8064/"
        staturl(222) = "http://1932.live.streamtheworld.com:443/KPELFM_SC"
        staturl(223) = "http://live.wuga.org:8000/"
        staturl(224) = "http://2583.live.streamtheworld.com:80/KMMSFM_SC"
        staturl(225) = "http://www.pdatuner.com/091210/3512.m3u"
        staturl(226) = "http://s9.viastreaming.net:7000/"
        staturl(227) = "http://66.225.205.8:8010/"
        staturl(228) = "http://www.publicbroadcasting.net/koto/ppr/koto.m3u"
        staturl(229) = "http://pubint.ic.llnwd.net/stream/pubint_waer"
        staturl(230) = "http://2453.live.streamtheworld.com:3690/KYWAMDIALUP_SC"
        staturl(231) = "http://pubint.ic.llnwd.net/stream/pubint_krvs1.m3u"
        staturl(232) = "http://www.pdatuner.com/091210/15076.m3u"
        staturl(233) = "http://www.pdatuner.com/091210/1236.m3u"
        staturl(234) = "http://www.pdatuner.com/091210/7894.m3u"
        staturl(235) = "http://wvum.org:9010/"
        staturl(236) = "http://webcast.wonc.org:8000/wonclive-128s.m3u"
        staturl(237) = "http://3143.live.streamtheworld.com:80/KJXKFM_SC"
        staturl(238) = "http://live.str3am.com:2070/wmht1"
        staturl(239) = "http://2563.live.streamtheworld.com:80/KKPLFM_SC"
        staturl(240) = "http://2503.live.streamtheworld.com:80/KZMYFM_SC"
        staturl(241) = "http://www.pdatuner.com/091210/1117.m3u"
        staturl(242) = "http://66.209.79.122:8002/"
        staturl(243) = "http://edgev1.den.echo.liquidcompass.net/KKNWAMMP3"
        staturl(244) = "http://koztlinux.kozt.com:4000/"
        staturl(245) = "http://2483.live.streamtheworld.com:80/KJCEAM_SC"
        staturl(246) = "http://2293.live.streamtheworld.com:80/KIKKAMDIALUP_SC"
        staturl(247) = "http://www.publicbroadcasting.net/ndpr/ppr/ndpr2.m3u"
        staturl(248) = "http://streams.ksbn.net:8000"
        staturl(249) = "http://radiokstreams.cce.umn.edu:8056/"
        staturl(250) = "http://amber.streamguys.com:5550/kdnw.m3u"
        staturl(251) = "http://1521.live.streamtheworld.com:443/WJFKFMDIALUP_SC"
        staturl(252) = "http://s4.viastreaming.net:8775/"
        staturl(253) = "http://pubint.ic.llnwd.net/stream/pubint_kchu"
        staturl(254) = "http://2953.live.streamtheworld.com:80/KSKYAM_SC"
        staturl(255) = "http://cc.net2streams.com:8212"
        staturl(256) = "http://www.pdatuner.com/091210/14518.m3u"
        staturl(257) = "http://current.stream.publicradio.org/kcmp.mp3"
        staturl(258) = "http://pubint.ic.llnwd.net/stream/pubint_netradio.m3u"
        staturl(259) = "http://stream.publicbroadcasting.net/production/mp3/kuar/local-kuar-448930.mp3"
        staturl(260) = "http://stream.wucf.org:8050/"
        staturl(261) = "http://www.pdatuner.com/091210/4985.m3u"
        staturl(262) = "http://www.pdatuner.com/091210/3351.m3u"
        staturl(263) = "http://www.pdatuner.com/091210/14602.m3u"
        staturl(264) = "http://www.pdatuner.com/091210/15081.m3u"
        staturl(265) = "http://2583.live.streamtheworld.com:80/KRVKFM_SC"
        ' Same URL as entry 40, which has a different name and state, so two list positions play
        ' one stream.
        staturl(266) = "http://wjab.streamguys.net:80/"
        staturl(267) = "http://www.pdatuner.com/091210/7790.m3u"
        staturl(268) = "http://1721.live.streamtheworld.com:80/WNWZFM_SC"
        staturl(269) = "http://2933.live.streamtheworld.com:80/WTRVFM_SC"
        staturl(270) = "http://6693.live.streamtheworld.com:3690/WLHTFM_SC"
        staturl(271) = "http://www.publicbroadcasting.net/mpbc/ppr/mpbn.m3u"
        staturl(272) = "http://4533.live.streamtheworld.com:443/KTIKAM_SC"
        staturl(273) = "http://2033.live.streamtheworld.com:80/KZDCAM_SC"
        staturl(274) = "http://war.str3am.com:8580/"
        staturl(275) = "http://209.56.158.43:8000/"
        staturl(276) = "http://64.202.109.5:80/live"
        staturl(277) = "http://www.pdatuner.com/091210/2725.m3u"
        staturl(278) = "http://www.pdatuner.com/091210/15068.m3u"
        staturl(279) = "http://www.pdatuner.com/091210/2775.m3u"
        staturl(280) = "http://www.kmhd.org/streams/kmhd.m3u"
        staturl(281) = "http://wolfstream.unr.edu:8000/"
        staturl(282) = "http://tic1.b2netsolutions.com:8000/"
        staturl(283) = "http://2343.live.streamtheworld.com:80/KRNKFM_SC"
        staturl(284) = "http://peace.str3am.com:6650/live"
        staturl(285) = "http://2223.live.streamtheworld.com:443/KHXTFM_SC"
        staturl(286) = "http://wnzk.birach.com:9000/"
        staturl(287) = "http://www.publicbroadcasting.net/wrti/ppr/wrti2.m3u"
        staturl(288) = "http://209.85.88.199:10040/"
        staturl(289) = "http://www.pdatuner.com/091210/3229.m3u"
        staturl(290) = "http://66.225.205.8:8020/"
        staturl(291) = "http://wprhqstream3.uwyo.edu:8000/kuwy.m3u"
        staturl(292) = "http://www.pdatuner.com/091210/15051.m3u"
        staturl(293) = "http://live.str3am.com:2510/"
        staturl(294) = "http://stream.kska.org:8290/"
        staturl(295) = "http://www.hawaiipublicradio.org/khpr.m3u"
        staturl(296) = "http://www.publicbroadcasting.net/ncpr/ppr/ncpr.m3u"
        staturl(297) = "http://www.pdatuner.com/091210/14380.m3u"
        staturl(298) = "http://66.209.79.122:8000/"
        staturl(299) = "http://2923.live.streamtheworld.com:443/WJLTFM_SC"
        ' Station 300 gives a station bar of 1 + Int(50700 / 609) = 1 + 83 = 84 px.
        staturl(300) = "http://1651.live.streamtheworld.com:80/KLDJFM_SC"
        staturl(301) = "http://9343.live.streamtheworld.com:80/KRMG_SC"
        staturl(302) = "http://linux10.cs.uaf.edu:8000/ksua64stereo"
        staturl(303) = "http://www.live365.com/play/wumb919fast"
        staturl(304) = "http://ksdt-stream.ucsd.edu:8002/128.m3u"
        staturl(305) = "http://s9.viastreaming.net:7510/"
        staturl(306) = "http://live.str3am.com:2080/wext1"
        staturl(307) = "http://edgev1.den.echo.liquidcompass.net/KIROFMMP3"
        staturl(308) = "http://2783.live.streamtheworld.com:80/WTMMFM_SC"
        staturl(309) = "http://www.publicbroadcasting.net/weku/ppr/weku.m3u"
        staturl(310) = "http://2363.live.streamtheworld.com:80/KLUPAM_SC"
        staturl(311) = "http://stream.ktoo.org:8000/ktoo"
        staturl(312) = "http://wttw.vo.llnwd.net/o16/wfmt/live/spex2012/spex_1212.mp3"
        staturl(313) = "http://www.pdatuner.com/091210/15071.m3u"
        staturl(314) = "http://208.53.158.48:9148/"
        staturl(315) = "http://www.augustana.edu/wvik/m3u/wvik2.m3u"
        staturl(316) = "http://www.pdatuner.com/091210/7821.m3u"
        staturl(317) = "http://pubint.ic.llnwd.net/stream/pubint_wnti.m3u"
        staturl(318) = "http://wqhs6.vpul.upenn.edu:8000/listen.m3u"
        staturl(319) = "http://pubint.ic.llnwd.net/stream/pubint_wutc"
        staturl(320) = "http://s4.viastreaming.net:8000"
        staturl(321) = "http://kut2.streamguys.net:80/kut2"
        staturl(322) = "http://www.cpbn.org/files/wnpr_live.m3u"
        staturl(323) = "http://4423.live.streamtheworld.com:3690/WOKV_SC"
        staturl(324) = "http://www.publicbroadcasting.net/wmot/ppr/wmot.m3u"
        staturl(325) = "http://kut3.streamguys.net:80/kut3"
        staturl(326) = "http://www.kzmu.org/listen.m3u"
        ' Repeats the URL and name of entry 326. Only the state differs.
        staturl(327) = "http://www.kzmu.org/listen.m3u"
        staturl(328) = "http://pubint.ic.llnwd.net/stream/pubint_kotz-am"
        staturl(329) = "http://www.pdatuner.com/091210/2673.m3u"
        staturl(330) = "http://wshu.streamguys.org/wqqq.m3u"
        staturl(331) = "http://www.pdatuner.com/091210/15079.m3u"
        staturl(332) = "http://50.31.192.99/nhpr"
        staturl(333) = "http://pubint.ic.llnwd.net/stream/pubint_wrvo.m3u"
        staturl(334) = "http://www.wbgo.org/sites/default/files/listennow/wbgo.m3u"
        staturl(335) = "http://2453.live.streamtheworld.com:80/KWYYFM_SC"
        staturl(336) = "http://pubint.ic.llnwd.net/stream/pubint_mainec24"
        staturl(337) = "http://eastweb.streamguys.com/wxpr24.m3u"
        staturl(338) = "http://www.pdatuner.com/091210/5910.m3u"
        staturl(339) = "http://2563.live.streamtheworld.com:80/KRTRFM_SC"
        staturl(340) = "http://media1.rowan.edu:8000/wgls.m3u"
        staturl(341) = "http://blogs.sos.wa.gov:8000/"
        staturl(342) = "http://streamer.tcworks.net:8000/khte.m3u"
        staturl(343) = "http://www.pdatuner.com/091210/877.m3u"
        staturl(344) = "http://1661.live.streamtheworld.com:443/WBOIFM_SC"
        staturl(345) = "http://pubint.ic.llnwd.net/stream/pubint_kbia2.m3u"
        staturl(346) = "http://streaming.brownrice.com:10601/"
        staturl(347) = "http://pubint.ic.llnwd.net/stream/pubint_kbiaucs.m3u"
        staturl(348) = "http://pba-ice.streamguys.org/classical.m3u"
        staturl(349) = "http://www.pdatuner.com/091210/15070.m3u"
        staturl(350) = "http://1451.live.streamtheworld.com:80/KFXXAM_SC"
        staturl(351) = "http://www.pdatuner.com/091210/990.m3u"
        staturl(352) = "http://lin2.ash.fastserv.com:9022/"
        staturl(353) = "http://www.publicbroadcasting.net/knau/ppr/kpub.m3u"
        staturl(354) = "http://sc1.abacast.com:8240"
        staturl(355) = "http://jpr.streamguys.org/jpr-news.m3u"
        staturl(356) = "http://publicbroadcasting.net/njn/ppr/njn.m3u"
        staturl(357) = "http://shout.wcbufm.org:8009/"
        staturl(358) = "http://www.pdatuner.com/091210/15074.m3u"
        staturl(359) = "http://2223.live.streamtheworld.com:3690/KJMHFM_SC"
        staturl(360) = "http://2223.live.streamtheworld.com:80/KMXJFM_SC"
        staturl(361) = "http://8733.live.streamtheworld.com:3690/WLSAM_SC"
        staturl(362) = "http://2463.live.streamtheworld.com:443/KFHAM_SC"
        staturl(363) = "http://208.43.60.66:9044/"
        staturl(364) = "http://2463.live.streamtheworld.com:80/KRODAM_SC"
        staturl(365) = "http://129.93.42.17:8000/listen.m3u"
        staturl(366) = "http://2233.live.streamtheworld.com:80/KCTRFM_SC"
        staturl(367) = "http://2583.live.streamtheworld.com:80/KEYJFM_SC"
        staturl(368) = "http://wew.birach.com:9008/"
        staturl(369) = "http://mp3radio.lds.org/mormon.m3u"
        staturl(370) = "http://peace.str3am.com:6350/"
        ' Same URL and name as entry 369. The state differs, and entry 370 lies between them.
        staturl(371) = "http://mp3radio.lds.org/mormon.m3u"
        staturl(372) = "http://1661.live.streamtheworld.com:80/WJYEFM_SC"
        staturl(373) = "http://www.pdatuner.com/091210/7547.m3u"
        staturl(374) = "http://www.capradio.org/stream/kxjz.m3u"
        staturl(375) = "http://2783.live.streamtheworld.com:80/WWBNFM_SC"
        staturl(376) = "http://2563.live.streamtheworld.com:80/KPHWFM_SC"
        staturl(377) = "http://www.pdatuner.com/091210/10450.m3u"
        staturl(378) = "http://kzsulive.stanford.edu/audio/kzsu-1-56.m3u"
        staturl(379) = "http://www.pdatuner.com/091210/10562.m3u"
        staturl(380) = "http://kzsulive.stanford.edu/audio/kzsu-2-128.m3u"
        staturl(381) = "http://2293.live.streamtheworld.com:80/KMHKFM_SC"
        staturl(382) = "http://www.pdatuner.com/091210/14517.m3u"
        staturl(383) = "http://1402.live.streamtheworld.com:443/WLHKFM_SC"
        staturl(384) = "http://icecast.ksl.com:8000"
        ' Repeats the URL and name of entry 384. Only the state differs.
        staturl(385) = "http://icecast.ksl.com:8000"
        staturl(386) = "http://188.165.20.29:8002/"
        staturl(387) = "http://info.nhpr.org/sites/default/files/cnh/livestream.m3u"
        staturl(388) = "http://1651.live.streamtheworld.com:443/WBNIFM_SC"
        staturl(389) = "http://www.pdatuner.com/091210/8174.m3u"
        staturl(390) = "http://pubint.ic.llnwd.net/stream/pubint_knau.m3u"
        staturl(391) = "http://2363.live.streamtheworld.com:80/KPRFFM_SC"
        staturl(392) = "http://nis.stream.publicradio.org/nis.mp3"
        staturl(393) = "http://lostcoast.streamguys.us/khum-hi.m3u"
        staturl(394) = "http://1932.live.streamtheworld.com:80/KPELFM_SC"
        staturl(395) = "http://www.pdatuner.com/091210/6833.m3u"
        staturl(396) = "http://www.publicbroadcasting.net/knct/ppr/knct.m3u"
        staturl(397) = "http://www.wqed.org/fm/listen/qed_893_pittsburgh.m3u"
        staturl(398) = "http://2643.live.streamtheworld.com:80/KKTLAM_SC"
        staturl(399) = "http://2953.live.streamtheworld.com:443/WZGCFMDIALUP_SC"
        ' Station 400 gives a station bar of 1 + Int(67600 / 609) = 1 + 111 = 112 px.
        staturl(400) = "http://www.pdatuner.com/091210/6474.m3u"
        staturl(401) = "http://2783.live.streamtheworld.com:80/WRCLFM_SC"
        staturl(402) = "http://2483.live.streamtheworld.com:3690/KHTKAMDIALUP_SC"
        staturl(403) = "http://www.capradio.org/stream/jazz.m3u"
        staturl(404) = "http://www.publicbroadcasting.net/netradio/ppr/netradio_hd2.m3u"
        staturl(405) = "http://sc3.audiorealm.com:10182/"
        staturl(406) = "http://1952.live.streamtheworld.com:80/WRATFM_SC"
        staturl(407) = "http://www.ksbr.org/ksbrcd.m3u"
        staturl(408) = "http://2233.live.streamtheworld.com:80/KATPFM_SC"
        staturl(409) = "http://1331.live.streamtheworld.com:3690/WBZAM_SC"
        staturl(410) = "http://wpr-ice.streamguys.net/wpr-music-hd2.m3u"
        staturl(411) = "http://2183.live.streamtheworld.com:80/KRLDFMDIALUP_SC"
        staturl(412) = "http://96.31.83.86:8091"
        staturl(413) = "http://2293.live.streamtheworld.com:80/KKOBAM_SC"
        staturl(414) = "http://3453.live.streamtheworld.com:80/WBENAM_SC"
        staturl(415) = "http://1531.live.streamtheworld.com:80/WFNZAMDIALUP_SC"
        staturl(416) = "http://www.publicbroadcasting.net/wned/ppr/wnedam.m3u"
        staturl(417) = "http://3143.live.streamtheworld.com:443/WAVAAM_SC"
        staturl(418) = "http://www.pdatuner.com/091210/15055.m3u"
        staturl(419) = "http://2233.live.streamtheworld.com:80/KKBRFM_SC"
        staturl(420) = "http://9343.live.streamtheworld.com:443/KINEFM_SC"
        staturl(421) = "http://www.pdatuner.com/091210/8353.m3u"
        staturl(422) = "http://azulweb.streamguys.com/kut1.m3u"
        staturl(423) = "http://audio.str3am.com:5110/"
        staturl(424) = "http://2773.live.streamtheworld.com:443/WAVAFM_SC"
        staturl(425) = "http://hannibal.ucs.indiana.edu:8000/wfiu_low.m3u"
        staturl(426) = "http://www.pdatuner.com/091210/3563.m3u"
        staturl(427) = "http://live.wnar-am.com:8500/"
        staturl(428) = "http://stream.krtu.org:9000/krtu_live-128kb.m3u"
        staturl(429) = "http://2773.live.streamtheworld.com:80/KWRDFM_SC"
        staturl(430) = "http://www.pdatuner.com/091210/5014.m3u"
        staturl(431) = "http://2223.live.streamtheworld.com:80/KULLFM_SC"
        staturl(432) = "http://2943.live.streamtheworld.com:3690/WPHTAMDIALUP_SC"
        staturl(433) = "http://www.pdatuner.com/091210/6016.m3u"
        staturl(434) = "http://130.160.176.235:8800/hd2hi"
        staturl(435) = "http://sc1.mainstreamnetwork.com:9042/"
        staturl(436) = "http://6693.live.streamtheworld.com:80/WMALAM_SC"
        staturl(437) = "http://www.publicbroadcasting.net/woub/ppr/woub-am.m3u"
        staturl(438) = "http://stream.hubris.net/radiokansas.m3u"
        staturl(439) = "http://stream.hubris.net/radiokansas2.m3u"
        staturl(440) = "http://www.kpft.org/streamkpft.m3u"
        staturl(441) = "http://www.pdatuner.com/091210/3421.m3u"
        staturl(442) = "http://vpr.streamguys.net:80/vpr24.mp3"
        staturl(443) = "http://www.publicbroadcasting.net/woub/ppr/woub-fm.m3u"
        staturl(444) = "http://sc8.sjc.llnw.net:80/stream/wbez_91_5_fm"
        staturl(445) = "http://q2stream.wqxr.org/q2"
        staturl(446) = "http://3023.live.streamtheworld.com:443/WYLLAM_SC"
        staturl(447) = "http://stream.wbai.org:8000/wbai_128"
        staturl(448) = "http://www.pdatuner.com/091210/7889.m3u"
        staturl(449) = "http://wshu.streamguys.org/wsuf-air.m3u"
        staturl(450) = "http://2773.live.streamtheworld.com:80/KNUSAM_SC"
        staturl(451) = "http://pubint.ic.llnwd.net/stream/pubint_ksut.m3u"
        staturl(452) = "http://wshu.streamguys.org/wshu-air.m3u"
        staturl(453) = "http://2073.live.streamtheworld.com:443/WSPZAM_SC"
        staturl(454) = "http://2343.live.streamtheworld.com:443/WDKSFM_SC"
        staturl(455) = "http://www.publicbroadcasting.net/wium/ppr/wium.m3u"
        staturl(456) = "http://1932.live.streamtheworld.com:443/KMDLFM_SC"
        staturl(457) = "http://2223.live.streamtheworld.com:80/KXSSFM_SC"
        staturl(458) = "http://www.pdatuner.com/091210/5924.m3u"
        staturl(459) = "http://war.str3am.com:7530/"
        staturl(460) = "http://wprhqstream4.uwyo.edu:8000/kuwl.m3u"
        staturl(461) = "http://www.kpfa.org/streams/kpfa_24k.m3u"
        staturl(462) = "http://amber.streamguys.com:4100/stream.mp3.m3u"
        staturl(463) = "http://pubint.ic.llnwd.net/stream/pubint_kbia.m3u"
        staturl(464) = "http://app1.kuhf.org/KUHF-Classical-24hours.m3u"
        staturl(465) = "http://wxxi.org/podcast/fm-hi.m3u"
        staturl(466) = "http://live.str3am.com:2640/wfdd2.mp3.m3u"
        staturl(467) = "http://nwmedia-wnwc-am.streamguys.com/wnwc-am.m3u"
        staturl(468) = "http://live.str3am.com:2640/wfdd3.mp3.m3u"
        staturl(469) = "http://war.str3am.com:7030/kuaf2.m3u"
        staturl(470) = "http://sc1.nwrnetwork.com:8008/"
        staturl(471) = "http://sc3.sjc.llnw.net:80/stream/pubint_knba"
        staturl(472) = "http://2223.live.streamtheworld.com:3690/KGMZFM_SC"
        staturl(473) = "http://www.publicbroadcasting.net/wamc/ppr/wamc2.m3u"
        staturl(474) = "http://pba-ice.streamguys.org/wabe.m3u"
        staturl(475) = "http://2173.live.streamtheworld.com:3690/KCBQAM_SC"
        ' Same URL as entry 167, but with a different name, so the two positions scroll different
        ' text over one stream.
        staturl(476) = "http://1721.live.streamtheworld.com:443/WGBFFM_SC"
        staturl(477) = "http://2183.live.streamtheworld.com:80/KTRSFM_SC"
        staturl(478) = "http://kera-ice.streamguys.us/keralive.m3u"
        staturl(479) = "http://pubint.ic.llnwd.net/stream/pubint_wbfohd2"
        staturl(480) = "http://live.str3am.com:2320/wmfe2"
        staturl(481) = "http://www.publicbroadcasting.net/wcbe/ppr/wcbe.m3u"
        staturl(482) = "http://www.kafmradio.org/kafm.m3u"
        staturl(483) = "http://georgetownradio.serverroom.us:6860/"
        staturl(484) = "http://www.pdatuner.com/091210/726.m3u"
        staturl(485) = "http://www.publicbroadcasting.net/wned/ppr/wnedfm.m3u"
        staturl(486) = "http://www.pdatuner.com/091210/3467.m3u"
        staturl(487) = "http://streams.wcdbfm.com:3952/"
        staturl(488) = "http://war.str3am.com:7320/"
        staturl(489) = "http://wfae-ice.streamguys.net/wfae1.m3u"
        staturl(490) = "http://war.str3am.com:7030/kuaf1.m3u"
        staturl(491) = "http://kpcclive1.publicradio.org/kpcclive/"
        staturl(492) = "http://war.str3am.com:8250/klcc"
        staturl(493) = "http://2033.live.streamtheworld.com:80/WSMAM_SC"
        staturl(494) = "http://kgnu.org/kgnump3.m3u"
        staturl(495) = "http://8313.live.streamtheworld.com:3690/WHIO_SC"
        staturl(496) = "http://www.kqed.org/radio/listen/kqedradio.m3u"
        ' Same URL as entry 425, with a different name.
        staturl(497) = "http://hannibal.ucs.indiana.edu:8000/wfiu_low.m3u"
        staturl(498) = "http://2353.live.streamtheworld.com:443/KNGTFM_SC"
        staturl(499) = "http://live.str3am.com:2640/wfdd1.mp3.m3u"
        ' Station 500 gives a station bar of 1 + Int(84500 / 609) = 1 + 138 = 139 px.
        staturl(500) = "http://kazuaudio.csumb.edu/livehd2high.m3u"
        staturl(501) = "http://hannibal.ucs.indiana.edu:8000/wfiu2_low.m3u"
        staturl(502) = "http://war.str3am.com:7780/wuis.mp3"
        staturl(503) = "http://9303.live.streamtheworld.com:3690/KLAQFM_SC"
        staturl(504) = "http://www.wbgl.org/wbgl.m3u"
        staturl(505) = "http://5863.live.streamtheworld.com:80/WGAUAM_SC"
        staturl(506) = "http://live.str3am.com:2030/wmfe"
        staturl(507) = "http://live.str3am.com:2750/kaxe"
        staturl(508) = "http://www.pdatuner.com/091210/7746.m3u"
        staturl(509) = "http://www.publicbroadcasting.net/kunc/ppr/kunc.m3u"
        staturl(510) = "http://2953.live.streamtheworld.com:80/KTFMFM_SC"
        staturl(511) = "http://wpln.streamguys.org/wplnhd2.mp3.m3u"
        staturl(512) = "http://pubint.ic.llnwd.net/stream/pubint_kohm.m3u"
        staturl(513) = "http://www.pdatuner.com/091210/3263.m3u"
        staturl(514) = "http://www.pdatuner.com/091210/14317.m3u"
        staturl(515) = "http://amber.streamguys.com:4860/"
        staturl(516) = "http://wpln.streamguys.org/wplnhd3.mp3.m3u"
        staturl(517) = "http://wnwi.birach.com:9002/"
        staturl(518) = "http://radio.kcou.fm:8180/"
        staturl(519) = "http://stream.wsbf.net:8000/high"
        staturl(520) = "http://streaming.wrek.org:8000/wrek_live-128kb.m3u"
        staturl(521) = "http://whrb.org/streams/whrb.m3u"
        staturl(522) = "http://wknc.sma.ncsu.edu:8000/wknchq.m3u"
        staturl(523) = "http://audio1.ideastream.org/wcpn64.mp3.m3u"
        staturl(524) = "http://kexp-mp3-2.cac.washington.edu:8000/"
        staturl(525) = "http://kwmu3-ice.streamguys1.com/kwmu3.m3u"
        staturl(526) = "http://8733.live.streamtheworld.com:443/WINSAMDIALUP_SC"
        staturl(527) = "http://129.7.48.199/KUHF-HD1-128K.m3u"
        staturl(528) = "http://www.hawaiipublicradio.org/kipo.m3u"
        staturl(529) = "http://lpm.streamguys.tv/lpm128-3.m3u"
        staturl(530) = "http://audio-mp3.ibiblio.org:8000/wcpe.mp3"
        staturl(531) = "http://yakko.cs.wmich.edu:8000/stream160.m3u"
        staturl(532) = "http://wmbr.org/WMBR_live_128.m3u"
        staturl(533) = "http://www.publicbroadcasting.net/wica/ppr/wica.m3u"
        staturl(534) = "http://kcurstream.umkc.edu:8000/"
        staturl(535) = "http://www.publicbroadcasting.net/ktep/ppr/ktep.m3u"
        staturl(536) = "http://207.111.193.2:9020/"
        staturl(537) = "http://radiofreemoscow.org:9200/"
        staturl(538) = "http://www.pdatuner.com/091210/909.m3u"
        staturl(539) = "http://whfr.primcast.com:4184/"
        staturl(540) = "http://www.wntk.com/wntk.m3u"
        staturl(541) = "http://kuoi.asui.uidaho.edu:8000/kuoi.m3u"
        staturl(542) = "http://2233.live.streamtheworld.com:80/WARHFM_SC"
        staturl(543) = "http://1661.live.streamtheworld.com:80/WGRDFM_SC"
        staturl(544) = "http://www.publicbroadcasting.net/wncu/ppr/wncu.m3u"
        staturl(545) = "http://www.pdatuner.com/091210/3495.m3u"
        staturl(546) = "http://voice.wvfs.fsu.edu:8000/stream.m3u"
        staturl(547) = "http://4293.live.streamtheworld.com:443/WBAPAM_SC"
        staturl(548) = "http://www.pdatuner.com/091210/2402.m3u"
        staturl(549) = "http://www.pdatuner.com/091210/7067.m3u"
        staturl(550) = "http://cpr.streamguys.net/wvxu"
        staturl(551) = "http://www.pdatuner.com/091210/14519.m3u"
        staturl(552) = "http://2353.live.streamtheworld.com:80/WCCOAMDIALUP_SC"
        staturl(553) = "http://204.93.207.162:80/wbur.mp3"
        staturl(554) = "http://wyep.streamguys.net:80/wyep1"
        staturl(555) = "http://www.pdatuner.com/091210/15052.m3u"
        staturl(556) = "http://www.pdatuner.com/091210/6144.m3u"
        staturl(557) = "http://www.pdatuner.com/091210/4921.m3u"
        staturl(558) = "http://1531.live.streamtheworld.com:80/WKZQFM_SC"
        staturl(559) = "http://71.172.68.27:8000/wpknhigh.mp3.m3u"
        staturl(560) = "http://www.whcr.org/whcrstream.m3u"
        staturl(561) = "http://www.bsrlive.com/rams/src1.m3u"
        staturl(562) = "http://3303.live.streamtheworld.com:443/WVKRFM_SC"
        staturl(563) = "http://2343.live.streamtheworld.com:80/KTSAAM_SC"
        staturl(564) = "http://streaming.azpm.org/kuat128.mp3.m3u"
        staturl(565) = "http://5483.live.streamtheworld.com:443/WCPTAM_SC"
        staturl(566) = "http://wfuv-onair.streamguys.org:80/onair-hi"
        staturl(567) = "http://2343.live.streamtheworld.com:443/WSCRAMDIALUP_SC"
        staturl(568) = "http://marconi.emerson.edu:8000/wers"
        staturl(569) = "http://www.pdatuner.com/091210/7787.m3u"
        staturl(570) = "http://nebcastwest.dyndns.org:1049/"
        ' Same URL and name as entry 569, with a different state.
        staturl(571) = "http://www.pdatuner.com/091210/7787.m3u"
        staturl(572) = "http://audio1.cruzio.com:8000/live128.m3u"
        staturl(573) = "http://8283.live.streamtheworld.com:80/WQBKFM_SC"
        staturl(574) = "http://129.116.109.155:8000/KVRX_192"
        staturl(575) = "http://128.208.34.80:8002/KUOW1HB"
        staturl(576) = "http://stream.publicbroadcasting.net/production/mp3/wnku/local-wnku-856359.mp3"
        staturl(577) = "http://www.pdatuner.com/091210/3441.m3u"
        staturl(578) = "http://www.wxyc.org/files/streams/wxyc-mp3.m3u"
        staturl(579) = "http://vprclassical.streamguys.net:80/vprclassical24.mp3"
        staturl(580) = "http://2463.live.streamtheworld.com:443/KCSPAM_SC"
        staturl(581) = "http://mp3streamer.wuot.org:8000/wuotwide.m3u"
        staturl(582) = "http://nyc01.egihosting.com:8962/"
        staturl(583) = "http://www.pdatuner.com/091210/9187.m3u"
        staturl(584) = "http://www.pdatuner.com/091210/10305.m3u"
        staturl(585) = "http://www.wnyu.org/wnyu128.m3u"
        staturl(586) = "http://peace.str3am.com:6420/kcbx-hi"
        staturl(587) = "http://wwoz-sc.streamguys.com:80/wwoz-hi.mp3.m3u"
        staturl(588) = "http://3363.live.streamtheworld.com:3690/WFANAMDIALUP_SC"
        staturl(589) = "http://www.913thesummit.com/audio/hd2hq.m3u"
        staturl(590) = "http://wrbb.nunet.neu.edu:8000/"
        ' Same URL as entry 550, with a different name.
        staturl(591) = "http://cpr.streamguys.net/wvxu"
        staturl(592) = "http://audio.kuer.org:8000/kuer3high.m3u"
        ' Repeats the URL and name of entry 592. Only the state differs.
        staturl(593) = "http://audio.kuer.org:8000/kuer3high.m3u"
        staturl(594) = "http://peace.str3am.com:6380/"
        staturl(595) = "http://war.str3am.com:7000/"
        staturl(596) = "http://206.223.219.251:8000/listen"
        staturl(597) = "http://www.pdatuner.com/091210/13880.m3u"
        staturl(598) = "http://www.pdatuner.com/091210/4281.m3u"
        staturl(599) = "http://www.pdatuner.com/091210/4460.m3u"
        staturl(600) = "http://www.pdatuner.com/091210/5869.m3u"
        staturl(601) = "http://8733.live.streamtheworld.com:443/WGNAM_SC"
        staturl(602) = "http://publicbroadcasting.net/wgte/ppr/wgte.m3u"
        staturl(603) = "http://1942.live.streamtheworld.com:443/WQSHFM_SC"
        staturl(604) = "http://6103.live.streamtheworld.com:443/WSBAM_SC"
        staturl(605) = "http://nwmedia-knwi.streamguys.com/knwi.m3u"
        staturl(606) = "http://www.pdatuner.com/091210/15082.m3u"
        staturl(607) = "http://www.pdatuner.com/091210/14378.m3u"
        ' Station 608 gives a station bar of 1 + Int(102752 / 609) = 1 + 168 = 169 px. Only
        ' station 609 reaches the full 170 px.
        staturl(608) = "http://2133.live.streamtheworld.com:3690/KABCAM_SC"
        ' This index must equal stationCount. Adding station 610 means an entry at 610 in staturl,
        ' namstat and stateName, and stationCount raised to 610.
        staturl(609) = "http://www.publicbroadcasting.net/weos/ppr/weos.m3u"

        '-------------------- NAZWY STACJI - najbardziej czasozerny fragment kodu (ale powstal przez kop/past)------------
        namstat(1) = "WBJC CLASSICAL 91.5"
        ' Bare names. The loop after the state list turns each into its scrolling text.
        namstat(2) = "WDPR CLASSICAL 88.1 WDPG 88.9"
        ' Decorated with its state, this is " -- KCCN FM100 - Hawaii", L = 23. Int(100 / 23) = 4
        ' extra copies gives 5 * 23 + 4 = 119 characters. Timer1_Tick wraps at position 98 and
        ' lands on 0 * 23 + 23 - 17 = 6, exactly four copies back.
        namstat(3) = "KCCN FM100"
        namstat(4) = "KCCK ALL THAT JAZZ"
        namstat(5) = "KUFO AM FREEDOM 970"
        namstat(6) = "WROR 105.7"
        namstat(7) = "WAOK 1380 NEWS TALK"
        namstat(8) = "KLRE CLASSICAL 90.5"
        namstat(9) = "KMBZ BEWS RADIO 980 AM 98.5 FM"
        namstat(10) = "WIAA INTERLOCHEN PUBLIC MUSIC RADIO"
        namstat(11) = "APR HD1 ALABAMA PUBLIC RADIO"
        namstat(12) = "WDRV THE DRIVE 97.1"
        namstat(13) = "WHYY 91FM"
        namstat(14) = "KLGL 93.7 FM SUPERHITS EAGLE"
        namstat(15) = "KLGL 93.7 FM SUPERHITS EAGLE"
        namstat(16) = "KKCB B105.1"
        namstat(17) = "WKRK 92.3 FM THE FAN"
        namstat(18) = "KXPR THE CLASSICAL STATION"
        namstat(19) = "KFTE FM PLANET 105.1"
        namstat(20) = "WKSU HD3 CLASSICAL"
        namstat(21) = "KDFC CLASSICAL 102.1"
        namstat(22) = "TRRS TRIANGLE RADIO READING SERVICE"
        namstat(23) = "KKOH AM780"
        namstat(24) = "WCBS 880 NEWS RADIO"
        namstat(25) = "KLEN FM 106.3 COWBOY COUNTRY"
        namstat(26) = "WBJB 90.5 HD2 ALTROK"
        namstat(27) = "WABE NEWS"
        namstat(28) = "KHKE IPR CLASSICAL"
        namstat(29) = "KGAB AM 650"
        namstat(30) = "WHK AM 1420"
        namstat(31) = "WUOT 2 HD2"
        namstat(32) = "KCBS AM ALL NEWS 740"
        namstat(33) = "WXNT NEWS TALK 1430"
        namstat(34) = "WUOL CLASSICAL 90.5"
        namstat(35) = "WKAR FOLK"
        namstat(36) = "OPB MUSIC"
        namstat(37) = "WBAA AM 920"
        namstat(38) = "KNX AM 1070"
        namstat(39) = "KXNT NEWS RADIO 840"
        namstat(40) = "KDLG 670 AM"
        namstat(41) = "WAXY 790 THE TICKET"
        namstat(42) = "KPR 1 KANU"
        namstat(43) = "KTSR FM KISS FM 92.1"
        namstat(44) = "KANZ HPPR"
        namstat(45) = "WILV 100.3 FM REWIND"
        namstat(46) = "KCIS AM 630"
        namstat(47) = "WGKA AM 920"
        namstat(48) = "KKNE AM 940"
        namstat(49) = "WKAR JAZZ"
        namstat(50) = "KCEA 89.1FM"
        namstat(51) = "WPR MUSIC"
        namstat(52) = "WIND AM 560"
        namstat(53) = "KDSJ 980 AM"
        namstat(54) = "KUAZ AM FM"
        namstat(55) = "KSFO 560 AM"
        namstat(56) = "KMTI AM 650"
        namstat(57) = "KMTI AM 650"
        namstat(58) = "KROF 960 AM"
        namstat(59) = "KNSS 1330 TALK RADIO"
        namstat(60) = "KUDL RADIO BACH 96.5 FM + 1660 AM"
        namstat(61) = "KHLA FM 92.9 THE LAKE"
        namstat(62) = "KTWO K2 RADIO AM 1030"
        namstat(63) = "KSLR 630 AM"
        namstat(64) = "KCAA 1050 AM"
        namstat(65) = "KTRU 91.7 RICE RADIO"
        namstat(66) = "KSVC AM 980"
        namstat(67) = "KSVC AM 980"
        namstat(68) = "WVUD 2 THE BASEMENT"
        namstat(69) = "KABL RADIO"
        namstat(70) = "WNYC AM 820"
        namstat(71) = "WKSU HD2 FOLK ALLEY"
        namstat(72) = "WAMC NORTHEAST PUBLIC RADIO"
        namstat(73) = "KGLT RADIO OUTLAWS"
        namstat(74) = "WROL 950 AM"
        namstat(75) = "KBEC 1390 AM"
        namstat(76) = "WNIV AM 970"
        namstat(77) = "KUAD FM K99"
        namstat(78) = "WTBU STUDENT RADIO"
        namstat(79) = "MPR MINNESOTA PUBLIC RADIO CLASSICAL"
        namstat(80) = "KUWR WYOPR WPR WYOMING PUBLIC RADIO"
        namstat(81) = "WGUC 90.9FM"
        namstat(82) = "WBCB 1490 AM"
        namstat(83) = "KCGY FM Y95 COUNTRY"
        namstat(84) = "KHNC 1360 AM"
        namstat(85) = "GPR WSVH GEORGIA PUBLIC BROADCASTING"
        namstat(86) = "KXUA 88.3FM"
        namstat(87) = "KEAO LP MANA'O RADIO"
        ' The name is 44 characters, so with " - Minnesota" L = 60. Int(100 / 60) = 1 extra copy
        ' gives 124 characters. The wrap fires at 103 and lands on 60 - 17 = 43, one copy back.
        namstat(88) = "KFAI RADIO WITHOUT FRONTIERS 90.3 + 106.7 FM"
        namstat(89) = "WBAL 1090 AM"
        namstat(90) = "KMAS AM 1030"
        namstat(91) = "WGBH KIDS CLASSICAL"
        namstat(92) = "KFNN 1510 AM"
        namstat(93) = "WIBC 93.1 FM"
        namstat(94) = "RADIO ALERTA CRISTOCENTRICA"
        namstat(95) = "KBAQ 89.5 FM"
        namstat(96) = "KCSO AM 1080"
        namstat(97) = "KFJC 89.7 FM"
        namstat(98) = "KSCO AM 1080"
        namstat(99) = "KPFB FM 89.3"
        namstat(100) = "WGCA 88.5 FM"
        namstat(101) = "KDCR 88.5 FM"
        namstat(102) = "WBHM 90.3 FM"
        namstat(103) = "RADIO TETE ENSEMBLE"
        namstat(104) = "IOWA PUBLIC RADIO NEWS & TALK"
        namstat(105) = "KRTS MARFA"
        namstat(106) = "WJIM AM 1240"
        namstat(107) = "KMGR CLASSY 95.9 + 102.7 FM"
        namstat(108) = "KMGR CLASSY 95.9 + 102.7 FM"
        namstat(109) = "KING FM 98.1"
        namstat(110) = "KOWB 1290 AM"
        namstat(111) = "KUAC FM 89.9"
        namstat(112) = "WWJ AM NEWSRADIO 950"
        namstat(113) = "WXYT 97.1 THE TICKET"
        namstat(114) = "WBER 90.5 FM"
        namstat(115) = "KKNW 1150 AM"
        namstat(116) = "KTAR 92.3 FM"
        namstat(117) = "KALW 91.7 FM"
        namstat(118) = "KMOX 1120 AM"
        namstat(119) = "KFMB 760 FMB"
        namstat(120) = "KMAX FM 94.3"
        namstat(121) = "CSPAN WCSP"
        namstat(122) = "WTCC 90.7 FM"
        namstat(123) = "WKAR FM 90.5"
        namstat(124) = "WELW 1330 AM"
        namstat(125) = "KDKA NEWSTALK 1020 AM"
        namstat(126) = "KUCI 88.9 FM"
        namstat(127) = "KIOS 91.5 FM"
        namstat(128) = "KGRG 89.9 FM"
        namstat(129) = "KWAX 91.1 FM"
        namstat(130) = "WPLN 1430 AM"
        namstat(131) = "KAZU 90.3 FM"
        namstat(132) = "KPRZ AM 1210"
        namstat(133) = "WRCJ 90.9 FM"
        namstat(134) = "KVSC 88.1 FM"
        namstat(135) = "WRFG 89.3 FM"
        namstat(136) = "KMRY 1450 AM"
        namstat(137) = "KOOP 91.7 FM"
        namstat(138) = "WCBU 89.9 FM"
        namstat(139) = "KRWG 90.7 FM"
        namstat(140) = "WUSB 90.1 FM"
        namstat(141) = "WMFO FREEFORM RADIO"
        namstat(142) = "WPON 1460 AM"
        namstat(143) = "KRNU 90.3 FM"
        namstat(144) = "WKDU 91.7 FM"
        namstat(145) = "KTKZ 1380 AM"
        namstat(146) = "WSHU AM 1260"
        namstat(147) = "WMNF 88.5 FM"
        namstat(148) = "WNWI 1080 AM HITY EUROPEJSKIE"
        namstat(149) = "WPLN 90.3 FM"
        namstat(150) = "WJCT 89.5 FM"
        namstat(151) = "WKDQ 99.5 FM"
        namstat(152) = "WRKF 89.3 FM"
        namstat(153) = "WFGR FM 98.7"
        namstat(154) = "KOPN 89.5 FM"
        namstat(155) = "WDIY 88.1 FM"
        namstat(156) = "WNIN FM 88.3"
        namstat(157) = "WNTN 1550 AM"
        namstat(158) = "WFIT 89.5 FM"
        namstat(159) = "WUSC 90.5 FM"
        namstat(160) = "WKCR 89.9 FM"
        namstat(161) = "KTXK 91.5 FM"
        namstat(162) = "VPR BBC WORLD SERVICE STREAM"
        namstat(163) = "WWPV 88.7 FM THE MIKE"
        namstat(164) = "WLIU 88.3 FM"
        namstat(165) = "KUNM 89.9 FM"
        namstat(166) = "KEAN 105.1 FM"
        namstat(167) = "WGBF AM NEWSTALK 1280"
        namstat(168) = "WNCW 88.7 FM"
        namstat(169) = "KTDY 99.9 FM"
        namstat(170) = "WXXI 1370 AM"
        namstat(171) = "WFSW 89.1 FM"
        namstat(172) = "WKAR AM 870 NEWS TALK"
        namstat(173) = "WTUL 91.5 FM"
        namstat(174) = "WSPS 90.5 FM"
        namstat(175) = "WAMU 88.5 FM AMERICAN UNIVERSITY RADIO"
        namstat(176) = "WFSU 88.9 FM"
        namstat(177) = "WITR 89.7 FM"
        namstat(178) = "WRUV 90.1 FM"
        namstat(179) = "WBZ AM NEWS RADIO1030"
        namstat(180) = "WYSO 91.3 FM"
        namstat(181) = "WIUX 99.1 FM"
        namstat(182) = "KCSN 88.5 ARTS AND ROOTS RADIO"
        namstat(183) = "AUDIBLE LOCAL LEDGER"
        namstat(184) = "WYPR 88.1 FM"
        namstat(185) = "PRAISE BROADCASTING"
        namstat(186) = "KIGN 101.9 FM"
        namstat(187) = "WRUR 88.5 FM"
        namstat(188) = "WFED 1500 AM FEDERAL NEWS RADIO"
        namstat(189) = "WSCA 106.1 FM"
        namstat(190) = "WOSU 89.7 FM"
        namstat(191) = "KKHT FM THE WORD 100.7"
        namstat(192) = "WIDB THE REVOLUTION"
        namstat(193) = "KXLB XL COUNTRY 100.7"
        namstat(194) = "KTTH 770 AM THE TRUTH"
        namstat(195) = "WBBM NEWSRADIO 780 AM"
        namstat(196) = "WBFO 88.7 HD1"
        namstat(197) = "WKXW NEW JERSEY 101.5"
        namstat(198) = "KUER1 FM 90.1"
        namstat(199) = "KUER1 FM 90.1"
        namstat(200) = "KMXT 100.1 FM"
        namstat(201) = "WFNI ESPN 1070 THE FAN"
        namstat(202) = "WSOC FM 103.7"
        namstat(203) = "WEMU 89.1 HD1"
        namstat(204) = "KTRR 102.5 FM"
        namstat(205) = "WYRK COUNTRY 106.5 FM"
        namstat(206) = "WCLQ 89Q 89.5"
        namstat(207) = "KOSU HD1 91.7"
        namstat(208) = "C89.5 FM KNHC"
        namstat(209) = "KWMU 90.7 HD1"
        namstat(210) = "KWMU 90.7 HD2"
        namstat(211) = "WFMU 91.1 90.1"
        namstat(212) = "WYXB B 105.7 SOFT ROCK"
        namstat(213) = "KMUW 89.1 HD1"
        namstat(214) = "WGNA TODAYS COUNTRY"
        namstat(215) = "NEIRRS NORTHEAST INDIANA RADIO READING SERVICE"
        namstat(216) = "WQUS FM 103.1"
        namstat(217) = "WYPR BBC HD2"
        namstat(218) = "KHCB AM RADIO AMISTAD"
        namstat(219) = "WUSF 89.7 HD1"
        namstat(220) = "WCRZ 107.9 FM"
        namstat(221) = "WUSF 89.7 HD2"
        namstat(222) = "KPEL FM 96.5 NEWS TALK"
        namstat(223) = "WUGA 91.7 97.9"
        namstat(224) = "KMMS THE MOOSE 95.1 FM"
        namstat(225) = "WBWC 88.3 FM THE STING"
        namstat(226) = "KGOU 106.3 KROU 105.7 FM"
        namstat(227) = "WKSU HD1 89.7"
        namstat(228) = "KOTO 89.3 + 91.7 FM"
        namstat(229) = "WAER JAZZ 88"
        namstat(230) = "KYW 1060 NEWSRADIO HEAR PHILLY"
        namstat(231) = "KRVS 88.7 RADIO ACADIE"
        namstat(232) = "RADYO PANOU"
        namstat(233) = "WQXR 105.9 FM"
        namstat(234) = "KMCH MIX 94.7"
        namstat(235) = "WVUM 90.5 FM THE VOICE"
        namstat(236) = "WONC PURE ROCK FM 89.1"
        namstat(237) = "KJXK JACK FM"
        namstat(238) = "WMHT 89.1 + 88.7 FM"
        namstat(239) = "KKPL FM 99.9 THE POINT"
        namstat(240) = "KZMY MY 103.5"
        namstat(241) = "WBJB 90.5 HD1 THE NIGHT"
        namstat(242) = "KCNV CLASSICAL 89.7 FM"
        namstat(243) = "KKNW NEWS CHANNEL 1150 CNN HEADLINE NEWS"
        namstat(244) = "KOZT 95.3 95.9"
        namstat(245) = "KJCE TALK RADIO 1370 AM"
        namstat(246) = "KIKK TALK 650"
        namstat(247) = "PRAIRIE PUBLIC 2 KDSU"
        namstat(248) = "KSBN 1230AM MONEY TALK"
        namstat(249) = "KUOM RADIO K"
        namstat(250) = "LIFE 97.3 KDNW KDNI 90.5"
        namstat(251) = "WJFK CBS SPORTS 106.7 FM THE FAN"
        namstat(252) = "WYGG 88.1 GOOD NEWS RADIO FM RADIO BONNE NOUVELLE"
        namstat(253) = "KCHU COMMUNITY RADIO"
        namstat(254) = "KYKY 660 AM THE ANSWER"
        namstat(255) = "WUFM RADIO U"
        namstat(256) = "WGBH A CELTIC SOJOURN"
        namstat(257) = "MPR MINNESOTA PUBLIC RADIO THE CURRENT"
        namstat(258) = "NET NEBRASKA"
        namstat(259) = "KUAR FM 89 HD1"
        namstat(260) = "WUCF HD2 NEWS AND MORE"
        ' The name is 47 characters, and with " - Michigan" L = 62. One extra copy gives 128
        ' characters. The wrap fires at 107 and lands on 45, which is 62 earlier.
        namstat(261) = "HOME FM A SPRING ARBOR UNIVERSITY RADIO STATION"
        namstat(262) = "WXPN 88.5 XPN"
        namstat(263) = "RADIO NEWARK"
        namstat(264) = "WKGC FM GC90.7"
        namstat(265) = "KRVJ FM THE RIVER 107.9"
        namstat(266) = "WJAB JAZZ BLUES 90.9 FM"
        namstat(267) = "KXHT HOT 107.1"
        namstat(268) = "WNWZ AM 1410 LA MAQUINA"
        namstat(269) = "WTRV THE RIVER 100.5 FM"
        namstat(270) = "WLHT MY CHANNEL 95.7 FM"
        namstat(271) = "MPBN MAINE PUBLIC BROADCASTING"
        namstat(272) = "THE TICKET STEELHEADS"
        namstat(273) = "KZDC ESPN 1250 THE ZONE"
        namstat(274) = "LARRS LOS ANGELES RADIO READING SERVICE"
        namstat(275) = "KCCK JAZZ 88.3"
        namstat(276) = "88NINE RADIOMILWAUKEE"
        namstat(277) = "WWSP 90FM THE ONLY ALTERNATIVE"
        namstat(278) = "RADIO PINOY USA FILIPINO RADIO"
        ' The name is 48 characters, and with " - Massachusetts" L = 68. Int(100 / 68) = 1 gives
        ' 140 characters. The wrap fires at 119 and lands on 68 - 17 = 51.
        namstat(279) = "WECB FM THE UNDERGROUND SOUND OF EMERSON COLLEGE"
        namstat(280) = "KMHD 89.1 JAZZ"
        namstat(281) = "KNCC KUNR 88.7"
        namstat(282) = "TALKING INFORMATION CENTER TIC NETWORK"
        namstat(283) = "KRNK ROCK 96.7"
        namstat(284) = "KHSU 90.5 KHSR"
        namstat(285) = "KHXT FM HOT 107.9 IS HOT"
        namstat(286) = "WNZK 680-690 AM"
        namstat(287) = "WRTI HD2 JAZZ"
        namstat(288) = "WJIS THE JOY FM 88.1 + 89.5 FM"
        ' A short name. " -- ACRN - Ohio" has L = 15, and Int(100 / 15) = 6 extra copies gives 7 *
        ' 15 + 4 = 109 characters. Here wholeCopies = Int(22 / 15) = 1, so the wrap at 88 lands on
        ' 15 + 15 - 22 + 5 = 13, five copies back.
        namstat(289) = "ACRN"
        namstat(290) = "WKSU HD4 NEWS"
        namstat(291) = "KUWY 88.5 CLASSICAL WYOMING PUBLIC RADIO"
        namstat(292) = "XPN2"
        ' " -- WGIB - Alabama" has L = 18. Five extra copies give 112 characters. wholeCopies = 1,
        ' so the wrap at 91 lands on 36 - 17 = 19, which is 72 = 4 * 18 earlier.
        namstat(293) = "WGIB"
        namstat(294) = "KSKA"
        namstat(295) = "KKCR"
        namstat(296) = "NCPR NORTH COUNTY PUBLIC RADIO"
        namstat(297) = "PRI PUBLIC RADIO INTERNATIONAL"
        namstat(298) = "KNPR NEWS 88.9"
        namstat(299) = "WJLT FM SUPERHITS 105.3"
        namstat(300) = "KLDJ KOOL 101.7"
        namstat(301) = "KRMG"
        namstat(302) = "KSUA"
        namstat(303) = "WUMB FOLK RADIO 91.7 + 91.9 FM"
        ' " -- KSDT - California" has L = 21. Four extra copies give 109 characters. wholeCopies =
        ' 1, so the wrap at 88 lands on 42 - 17 = 25, three copies back.
        namstat(304) = "KSDT"
        namstat(305) = "WEFT"
        namstat(306) = "WEXT EXIT 97.7"
        namstat(307) = "KIRO 710 AM 97.3 FM NEWS TALK MY NORTH WEST"
        namstat(308) = "WTMM ESPN 104.5 THE TEAM"
        ' " -- WEKU - Kentucky" has L = 19. Five extra copies give 118 characters. wholeCopies =
        ' 1, so the wrap at 97 lands on 38 - 17 = 21, four copies back.
        namstat(309) = "WEKU"
        namstat(310) = "KLUP"
        namstat(311) = "KTOO"
        namstat(312) = "WFMT"
        namstat(313) = "IRIS IOWA RADIO READING SERVICE"
        namstat(314) = "KANSAS CITY ONLINE RADIO BLUES ROCK TALK"
        namstat(315) = "WVIK"
        namstat(316) = "WSTL SHINE RADIO 1220 AM"
        namstat(317) = "WNTI"
        namstat(318) = "WQHS"
        namstat(319) = "WUTC"
        namstat(320) = "SMOOTH CHOICE"
        namstat(321) = "KUT 2"
        namstat(322) = "WNPR"
        namstat(323) = "WOKV"
        namstat(324) = "WMOT"
        namstat(325) = "KUT 3"
        namstat(326) = "KZMU"
        namstat(327) = "KZMU"
        namstat(328) = "KOTZ"
        namstat(329) = "KTSW"
        namstat(330) = "WQQQ"
        namstat(331) = "AUDIO JOURNAL"
        namstat(332) = "NHPR NEW HAMPSHIRE PUBLIC RADIO"
        namstat(333) = "WRVO"
        namstat(334) = "WBGO JAZZ 88FM"
        namstat(335) = "KWYY FM MY COUNTRY 95.5"
        namstat(336) = "MPBN MAINE PUBLIC BROADCASTING CLASSICAL"
        namstat(337) = "WXPR 91.7 WXPW"
        namstat(338) = "KZYX"
        namstat(339) = "KRTR KRATER 96"
        namstat(340) = "WGLS 89.7 FM ROWAN RADIO"
        namstat(341) = "EVERGREEN RADIO READING SERVICE"
        namstat(342) = "KHTE KHITS 96.5"
        namstat(343) = "KDVS 90.3 FREEFORM RADIO"
        namstat(344) = "WBOI 89.1 FM NORTHEAST INDIAN PUBLIC RADIO"
        namstat(345) = "KBIA 2"
        namstat(346) = "KTAO SOLAR RADIO 101.9 FM"
        namstat(347) = "KBIA 3"
        namstat(348) = "WABE CLASSICAL"
        namstat(349) = "THE SIGHT SEER"
        namstat(350) = "SPN 1080 THE FAN"
        namstat(351) = "FAMILY RADIO EAST COAST"
        namstat(352) = "AM 1710"
        namstat(353) = "KPUB NEWS TALK"
        namstat(354) = "CSM JAZZ 91.1 FM"
        namstat(355) = "IJPR JEFFERSON PUBLIC RADIO NEWS AND INFO"
        namstat(356) = "NJN NEW JERSEY"
        namstat(357) = "WCBU 2"
        namstat(358) = "WKAR CLASSICAL"
        namstat(359) = "KJMH FM 107 JAMZ"
        namstat(360) = "KMXJ FM MIX 94.1"
        namstat(361) = "WLS BIG 89 890 AM"
        namstat(362) = "KFH AM"
        namstat(363) = "WRNA AM WKRB AM"
        namstat(364) = "KROD ESPN 600 AM"
        namstat(365) = "KRNU STUDIO 201"
        namstat(366) = "KTCR FM 102.9 CAT COUNTRY"
        namstat(367) = "KEYJ FM ROCK 108"
        namstat(368) = "WEW RADIO AM 770"
        namstat(369) = "MORMON CHANNEL"
        namstat(370) = "THE LIGHT RADIO NETWORK"
        namstat(371) = "MORMON CHANNEL"
        namstat(372) = "WJYE 96.1 JOY FM"
        namstat(373) = "89.3 THE MESSAGE"
        namstat(374) = "KXJZ 1"
        namstat(375) = "WWBN FM 104.1 B104"
        namstat(376) = "KPHW POWER 104.3"
        namstat(377) = "WWNO 2"
        namstat(378) = "KZSU 1"
        namstat(379) = "WWNO 3"
        namstat(380) = "KZSU 2"
        namstat(381) = "KMHK 103.7 FM CLASSIC ROCK"
        namstat(382) = "WGBH BOSTON SYMPHONY ORCHESTRA ON RECORD"
        namstat(383) = "WLHK COUNTRY 97.1 HANK FM"
        namstat(384) = "KSL RADIO 1160 AM"
        namstat(385) = "KSL RADIO 1160 AM"
        namstat(386) = "WNWI 1080 AM HITY POLSKIE"
        namstat(387) = "CLASSICALNH WCNH LP CLASSICAL 94.7"
        ' The name is 52 characters, and with " - Indiana" L = 66. One extra copy gives 136
        ' characters. The wrap fires at 115 and lands on 66 - 17 = 49.
        namstat(388) = "WBNI CLASSICAL 94.1 FM NORTHEAST INDIAN PUBLIC RADIO"
        namstat(389) = "WDUQ ESSENTIAL PUBLIC RADIO JAZZ"
        namstat(390) = "KNAU 88.7 NEWS & CLASSICAL"
        namstat(391) = "KPRF 98.7 JACK FM"
        namstat(392) = "MPR MINNESOTA PUBLIC RADIO NEWSQ"
        namstat(393) = "KHUM 104.3 104.7 FM"
        namstat(394) = "KPEM AM ESPN 1420"
        namstat(395) = "KNWC FM LIFE 96.5"
        namstat(396) = "KNCT 91.3 BEAUTIFUL MUSIC"
        namstat(397) = "WQED CLASSICAL QED FM 89.3"
        namstat(398) = "KKTL ESPN AM 1400"
        namstat(399) = "WZGC 92.9 DAVE FM"
        namstat(400) = "KFNW LIFE FM 97.9"
        namstat(401) = "WRCL FM CLUB 93.7"
        namstat(402) = "KHTK SPORTS 1140"
        namstat(403) = "THE JAZZ STREAM"
        namstat(404) = "NET NEBRASKA HD2"
        namstat(405) = "KHCB FM"
        namstat(406) = "WRAT 95.9 FM THE RAT ROCKS"
        namstat(407) = "KSBR JAZZ FM 88.5"
        namstat(408) = "KATP COUNTRY 102"
        namstat(409) = "WBZ 1030"
        namstat(410) = "WPR HD2"
        namstat(411) = "KRLD THE FAN 105.3"
        namstat(412) = "WRHC RADIO HARBOR COUNTR"
        namstat(413) = "KKOB FM"
        namstat(414) = "WBEN AM"
        namstat(415) = "WFNZ 610 1660 THE FRANCHISE"
        namstat(416) = "WNED AM"
        namstat(417) = "WAVA AM"
        namstat(418) = "WYPR PRESENTS ALL CLASSICAL WYPR"
        namstat(419) = "KKBR FM"
        namstat(420) = "KINE HAWAIIAN 105"
        namstat(421) = "KCMS SPIRIT 105.3"
        namstat(422) = "KUT 90.5"
        namstat(423) = "FRSC FREAK RADIO SANTA CRUZ 101.1 FM"
        namstat(424) = "WAVA FM"
        namstat(425) = "WFDM FREEDOM 95.9"
        namstat(426) = "WILL AM"
        namstat(427) = "WNAR AM"
        namstat(428) = "KRTU JAZZ 91.7 FM"
        namstat(429) = "KWRD FM THE WORD"
        namstat(430) = "WNWC FM LIFE 102.5"
        namstat(431) = "KULL FM MY MIX 92"
        namstat(432) = "WPHT 1210 AM THE BIG TALKER"
        namstat(433) = "KWPZ PRAISE 106.5"
        namstat(434) = "APR HD2 ALABAMA PUBLIC RADIO ECCLECTIC MUSIC"
        namstat(435) = "KPFK 90.7 FM PACIFICA RADIO"
        namstat(436) = "WMAL 630"
        namstat(437) = "WOUB AM"
        namstat(438) = "RADIO KANSAS HD 1"
        namstat(439) = "RADIO KANSAS HD 2"
        namstat(440) = "KPFT 90.1 FM PACIFICA RADIO"
        namstat(441) = "WRPI 91.5 FM TROY"
        namstat(442) = "VPR VERMONT PUBLIC RADIO"
        namstat(443) = "WOUB FM"
        namstat(444) = "WBEZ CHICAGO PUBLIC RADIO"
        namstat(445) = "WQXR Q2"
        namstat(446) = "WYLL AM"
        namstat(447) = "WBAI 99.5 FM NEW YORK PACIFICA RADIO"
        namstat(448) = "KNWC AM FAITH 1270"
        namstat(449) = "WSUF FM"
        namstat(450) = "KNUS 710"
        namstat(451) = "KSUT FM"
        namstat(452) = "WSHU FM"
        namstat(453) = "WSPZ ESPN SPORTS TALK 570"
        namstat(454) = "WDKS KISS FM 106.1"
        namstat(455) = "WIUM WIUW TRI STATES PUBLIC RADIO"
        namstat(456) = "KMDL 97.3 THE DAWG"
        namstat(457) = "KXSS FM"
        namstat(458) = "WQNA 88.3 THE EDGE"
        namstat(459) = "KICY AM 850 + 100.3 FM"
        namstat(460) = "KUWL 90.1JAZZ WYOMING PUBLIC RADIO"
        namstat(461) = "KBFA 94.1"
        namstat(462) = "WLUW FM"
        namstat(463) = "KBIA 91.3"
        namstat(464) = "KUHF CLASSICAL 24"
        namstat(465) = "WXXI FM"
        namstat(466) = "WFDD HD2"
        namstat(467) = "WNWC AM FAITH 1190"
        namstat(468) = "WFDD HD3"
        namstat(469) = "KUAF HD2"
        namstat(470) = "KAFC 93.7"
        namstat(471) = "KNBA 90.3"
        namstat(472) = "KGMZ 95.7 THE GAME"
        namstat(473) = "WAMC HD2"
        namstat(474) = "WABE 90.1"
        namstat(475) = "KCBQ 1170"
        namstat(476) = "WGBF 103 GBF ROCKS"
        namstat(477) = "KTRS KISS 104.7 FM"
        namstat(478) = "KERA 90.1"
        namstat(479) = "WBFO HD2"
        namstat(480) = "WMFE HD2"
        namstat(481) = "WCBE 90.5"
        namstat(482) = "KAFM 88.1"
        namstat(483) = "WGTB 92.3 GEORGETOWN RADIO"
        namstat(484) = "THE OLDIES CHANNEL CLASSIC HITS 24 7"
        namstat(485) = "WNED CLASSICAL 94.5 WNJA FM"
        namstat(486) = "WYSU 88.5 HD2 ALL CLASSICAL"
        namstat(487) = "WCDB 90.9"
        namstat(488) = "WMNR FINE ARTS RADIO WRXC"
        namstat(489) = "WFAE 90.7"
        namstat(490) = "KUAF 91.3"
        namstat(491) = "KPCC 89.3"
        namstat(492) = "KLCC 89.7"
        namstat(493) = "WSM AM THE LEGEND"
        namstat(494) = "KGNU 88.5 FM + 1390 AM"
        namstat(495) = "WHIO 1290 AM + 95.7 FM"
        namstat(496) = "KQED 88.5"
        namstat(497) = "WFIU HD1"
        namstat(498) = "KNGT FM GATOR 99.5"
        namstat(499) = "WFDD 88.5"
        namstat(500) = "KAZU HD2"
        namstat(501) = "WFIU HD2"
        namstat(502) = "WUIS 81.9 WIPA 89.3"
        namstat(503) = "KLAQ 95.5"
        namstat(504) = "WBGL 91.7"
        namstat(505) = "WGAU 1340"
        namstat(506) = "WMFE 90.7"
        namstat(507) = "KAXE 89.5"
        namstat(508) = "KALX 90.7"
        namstat(509) = "KUNC 91.5"
        namstat(510) = "KTFM 94.1"
        namstat(511) = "WPLN HD2"
        namstat(512) = "KOHM 89.1"
        namstat(513) = "KCLU 88.3"
        namstat(514) = "WBAA XPN XPONENTIAL RADIO"
        namstat(515) = "WZBC 90.3"
        namstat(516) = "WPLN HD3"
        namstat(517) = "WNWI 1080 AM WIETRZNERADIO"
        namstat(518) = "KCOU 88.1"
        namstat(519) = "WSBF 88.1"
        namstat(520) = "WREK 91.1"
        namstat(521) = "WHRB 95.3"
        namstat(522) = "WKNC 88.1"
        namstat(523) = "WCPN 90.3"
        namstat(524) = "KEXP 90.3"
        namstat(525) = "KWMU HD3"
        namstat(526) = "WINS 1010"
        namstat(527) = "KUHF 88.7"
        namstat(528) = "KIPO 89.3"
        namstat(529) = "WFPK 91.5"
        namstat(530) = "WCPE 89.7"
        namstat(531) = "WIDR 89.1"
        namstat(532) = "WMBR 88.1"
        namstat(533) = "WICA INTERLOCHEN PUBLIC NEWS RADIO"
        namstat(534) = "KCUR 89.3"
        namstat(535) = "KTEP 88.5"
        namstat(536) = "KOMY 1340"
        namstat(537) = "KRFP RADIO FREE MOSCOW 92.5"
        namstat(538) = "KCR COLLEGE RADIO"
        namstat(539) = "WHFR 89.3"
        namstat(540) = "WNTK 1490 AM + 99.7 FM"
        namstat(541) = "KUOI 89.3"
        namstat(542) = "WARH 106.5 THE ARCH"
        namstat(543) = "WGRD 97.9"
        namstat(544) = "WNCU 90.7"
        namstat(545) = "SUN SOUNDS TEMPE"
        namstat(546) = "WVFS TALLAHASSEE"
        namstat(547) = "WBAP NEWS TALK 820"
        namstat(548) = "KMNR 89.7"
        namstat(549) = "WKJV 1380"
        namstat(550) = "WMUB 88.5"
        namstat(551) = "WGBH JAZZ DECADES"
        namstat(552) = "WCCO NEWS TALK 830"
        namstat(553) = "WBUR 90.9"
        ' " -- WYEP 91.3 - Pennsylvania" has L = 28. Int(100 / 28) = 3 extra copies gives 116
        ' characters. The wrap fires at 95 and lands on 28 - 17 = 11, three copies back.
        namstat(554) = "WYEP 91.3"
        namstat(555) = "XPONENTIAL RADIO"
        namstat(556) = "KRUI 89.7"
        namstat(557) = "WRCT 88.3"
        namstat(558) = "WKZQ 96.1 NEW ROCK"
        namstat(559) = "WPKN 89.5"
        namstat(560) = "WHRW 90.5"
        namstat(561) = "WELH BSR 88.1 FM BROWN STUDENT RADIO"
        namstat(562) = "WVKR 91.3"
        namstat(563) = "KTSA NEWS TALK 550"
        namstat(564) = "KUAT FM CLASSICAL"
        namstat(565) = "WCPT 820AM CHICAGO PROGRESSIVE TALK"
        namstat(566) = "WFUV 90.7"
        namstat(567) = "WSCR 670 THE SCORE"
        namstat(568) = "WERS 88.9"
        namstat(569) = "KWUT 97.7 THE WOLF"
        namstat(570) = "WNCS THE POINT FM"
        namstat(571) = "KWUT 97.7 THE WOLF"
        namstat(572) = "KUSP 88.9"
        namstat(573) = "WQBK Q103"
        namstat(574) = "KVRX 91.7"
        namstat(575) = "KUOW 94.9"
        namstat(576) = "WNKU 89.7"
        namstat(577) = "WUKY 91.3"
        namstat(578) = "WXYC 89.3"
        namstat(579) = "VPR VERMONT PUBLIC RADIO CLASSICAL"
        namstat(580) = "KCSP 610 SPORTS AM"
        namstat(581) = "WUOT 91.9"
        namstat(582) = "WDVX 89.9"
        namstat(583) = "KTAR SPORTS 620 AM"
        namstat(584) = "WWNO 89.9"
        namstat(585) = "WNYU 89.1"
        namstat(586) = "KCBX FM90"
        namstat(587) = "WWOZ 90.7"
        namstat(588) = "WFAN 660 AM"
        namstat(589) = "WAPS HD2 SUMMIT FLASHBACKS"
        namstat(590) = "WRBB 104.9"
        namstat(591) = "WVXU 91.7"
        namstat(592) = "KUER3 HD3"
        namstat(593) = "KUER3 HD3"
        namstat(594) = "KLOI 102.9"
        namstat(595) = "WTIP NORTH SHORE RADIO 90.7"
        namstat(596) = "KFMJ 99.9 FM KETCHIKAN'S OLDIES RADIO"
        namstat(597) = "WKAR RADIO READING SERVICE"
        namstat(598) = "WUKY HD 3"
        namstat(599) = "WPRB 103.3"
        namstat(600) = "KSPC 88.7 THE SPACE"
        namstat(601) = "WGN 720 AM"
        namstat(602) = "WGTE FM91"
        namstat(603) = "WQSH 105.7 CRUSH FM"
        namstat(604) = "WSB 750 AM"
        namstat(605) = "LIFE KNWI 107.1 KNWM 96.1 KJJC"
        namstat(606) = "NVPR RRS"
        namstat(607) = "WJBJ 90.5 HD3 BROOKDALE STUDENT RADIO"
        namstat(608) = "KABC 790 AM"
        ' Last name. It must stay at the same index as staturl(609) and stateName(609).
        namstat(609) = "WEOS 89.7 + 90.3 + 88.1 FM"

        '------- STANY
        stateName(1) = "Maryland"
        ' State names only extend the scrolling text. Entry n belongs to staturl(n).
        stateName(2) = "Ohio"
        stateName(3) = "Hawaii"
        stateName(4) = "Iowa"
        stateName(5) = "Oklahoma"
        stateName(6) = "Massachusetts"
        stateName(7) = "Georgia"
        stateName(8) = "Arkansas"
        stateName(9) = "Kansas"
        stateName(10) = "Michigan"
        stateName(11) = "Alabama"
        stateName(12) = "Illinois"
        stateName(13) = "Pennsylvania"
        stateName(14) = "Utah"
        ' Virginia here and Utah on the entry before are all that tell stations 14 and 15 apart,
        ' since their URL and name match.
        stateName(15) = "Virginia"
        stateName(16) = "Minnesota"
        stateName(17) = "Ohio"
        stateName(18) = "California"
        stateName(19) = "Louisiana"
        stateName(20) = "Ohio"
        stateName(21) = "California"
        stateName(22) = "North Carolina"
        stateName(23) = "Nevada"
        stateName(24) = "New York"
        stateName(25) = "Wyoming"
        stateName(26) = "New Jersey"
        stateName(27) = "Georgia"
        stateName(28) = "Iowa"
        stateName(29) = "Wyoming"
        stateName(30) = "Ohio"
        stateName(31) = "Tennessee"
        stateName(32) = "California"
        stateName(33) = "Indiana"
        stateName(34) = "Kentucky"
        stateName(35) = "Michigan"
        stateName(36) = "Oregon"
        stateName(37) = "Indiana"
        stateName(38) = "California"
        stateName(39) = "Nevada"
        stateName(40) = "Alaska"
        stateName(41) = "Florida"
        stateName(42) = "Kansas"
        stateName(43) = "Louisiana"
        stateName(44) = "Kansas"
        stateName(45) = "Illinois"
        stateName(46) = "Washington"
        stateName(47) = "Georgia"
        stateName(48) = "Hawaii"
        stateName(49) = "Michigan"
        stateName(50) = "California"
        stateName(51) = "Wisconsin"
        stateName(52) = "Illinois"
        stateName(53) = "South Dakota"
        stateName(54) = "Arizona"
        stateName(55) = "California"
        stateName(56) = "Utah"
        stateName(57) = "Virginia"
        stateName(58) = "Louisiana"
        stateName(59) = "Kansas"
        stateName(60) = "Kansas"
        stateName(61) = "Louisiana"
        stateName(62) = "Wyoming"
        stateName(63) = "Texas"
        stateName(64) = "California"
        stateName(65) = "Texas"
        stateName(66) = "Utah"
        stateName(67) = "Virginia"
        stateName(68) = "Delaware"
        stateName(69) = "California"
        stateName(70) = "New York"
        stateName(71) = "Ohio"
        stateName(72) = "New York"
        stateName(73) = "Montana"
        stateName(74) = "Massachusetts"
        stateName(75) = "Texas"
        stateName(76) = "Georgia"
        stateName(77) = "Colorado"
        stateName(78) = "Massachusetts"
        stateName(79) = "Minnesota"
        stateName(80) = "Wyoming"
        stateName(81) = "Ohio"
        stateName(82) = "Pennsylvania"
        stateName(83) = "Wyoming"
        stateName(84) = "Colorado"
        stateName(85) = "Georgia"
        stateName(86) = "Arkansas"
        stateName(87) = "Hawaii"
        stateName(88) = "Minnesota"
        stateName(89) = "Maryland"
        stateName(90) = "Washington"
        stateName(91) = "Massachusetts"
        stateName(92) = "Arizona"
        stateName(93) = "Indiana"
        stateName(94) = "New York"
        stateName(95) = "Arizona"
        stateName(96) = "California"
        stateName(97) = "California"
        stateName(98) = "California"
        stateName(99) = "California"
        stateName(100) = "Illinois"
        stateName(101) = "Iowa"
        stateName(102) = "Alabama"
        stateName(103) = "Florida"
        stateName(104) = "Iowa"
        stateName(105) = "Texas"
        stateName(106) = "Michigan"
        stateName(107) = "Utah"
        stateName(108) = "Virginia"
        stateName(109) = "Washington"
        stateName(110) = "Wyoming"
        stateName(111) = "Alaska"
        stateName(112) = "Michigan"
        stateName(113) = "Michigan"
        stateName(114) = "New York"
        stateName(115) = "Washington"
        stateName(116) = "Arizona"
        stateName(117) = "California"
        stateName(118) = "Missouri"
        stateName(119) = "California"
        stateName(120) = "Colorado"
        ' "District Of Columbia" adds 23 characters with its " - ". With "CSPAN WCSP", L = 37, and
        ' two extra copies give 115 characters. The wrap fires at 94 and lands on 37 - 17 = 20.
        stateName(121) = "District Of Columbia"
        stateName(122) = "Massachusetts"
        stateName(123) = "Michigan"
        stateName(124) = "Ohio"
        stateName(125) = "Pennsylvania"
        stateName(126) = "California"
        stateName(127) = "Nebraska"
        stateName(128) = "Washington"
        stateName(129) = "Oregon"
        stateName(130) = "Tennessee"
        stateName(131) = "California"
        stateName(132) = "California"
        stateName(133) = "Michigan"
        stateName(134) = "Minnesota"
        stateName(135) = "Georgia"
        stateName(136) = "Iowa"
        stateName(137) = "Texas"
        stateName(138) = "Illinois"
        stateName(139) = "New Mexico"
        stateName(140) = "New York"
        stateName(141) = "Massachusetts"
        stateName(142) = "Michigan"
        stateName(143) = "Nebraska"
        stateName(144) = "Pennsylvania"
        stateName(145) = "California"
        stateName(146) = "Connecticut"
        stateName(147) = "Florida"
        stateName(148) = "Illinois"
        stateName(149) = "Tennessee"
        stateName(150) = "Florida"
        stateName(151) = "Indiana"
        stateName(152) = "Louisiana"
        stateName(153) = "Michigan"
        stateName(154) = "Missouri"
        stateName(155) = "Pennsylvania"
        stateName(156) = "Indiana"
        stateName(157) = "Massachusetts"
        stateName(158) = "Florida"
        stateName(159) = "South Carolina"
        stateName(160) = "New York"
        stateName(161) = "Texas"
        stateName(162) = "Vermont"
        stateName(163) = "Vermont"
        stateName(164) = "New York"
        stateName(165) = "New Mexico"
        stateName(166) = "Alabama"
        stateName(167) = "Indiana"
        stateName(168) = "North Carolina"
        stateName(169) = "Louisiana"
        stateName(170) = "New York"
        stateName(171) = "Florida"
        stateName(172) = "Michigan"
        stateName(173) = "Louisiana"
        stateName(174) = "New Hampshire"
        stateName(175) = "District Of Columbia"
        stateName(176) = "Florida"
        stateName(177) = "New York"
        stateName(178) = "Vermont"
        stateName(179) = "Massachusetts"
        stateName(180) = "Ohio"
        stateName(181) = "Indiana"
        stateName(182) = "California"
        stateName(183) = "Massachusetts"
        stateName(184) = "Maryland"
        stateName(185) = "Texas"
        stateName(186) = "Wyoming"
        stateName(187) = "New York"
        stateName(188) = "District Of Columbia"
        stateName(189) = "New Hampshire"
        stateName(190) = "Ohio"
        stateName(191) = "Texas"
        stateName(192) = "Illinois"
        stateName(193) = "Montana"
        stateName(194) = "Washington"
        stateName(195) = "Illinois"
        stateName(196) = "New York"
        stateName(197) = "New Jersey"
        stateName(198) = "Utah"
        stateName(199) = "Virginia"
        stateName(200) = "Alaska"
        stateName(201) = "Indiana"
        stateName(202) = "North Carolina"
        stateName(203) = "Michigan"
        stateName(204) = "Colorado"
        stateName(205) = "New York"
        stateName(206) = "Wisconsin"
        stateName(207) = "Oklahoma"
        stateName(208) = "Washington"
        stateName(209) = "Missouri"
        stateName(210) = "Missouri"
        stateName(211) = "New Jersey"
        stateName(212) = "Indiana"
        stateName(213) = "Kansas"
        stateName(214) = "New York"
        stateName(215) = "Indiana"
        stateName(216) = "Michigan"
        stateName(217) = "Maryland"
        stateName(218) = "Texas"
        stateName(219) = "Florida"
        stateName(220) = "Michigan"
        stateName(221) = "Florida"
        stateName(222) = "Louisiana"
        stateName(223) = "Georgia"
        stateName(224) = "Montana"
        stateName(225) = "Ohio"
        stateName(226) = "Oklahoma"
        stateName(227) = "Ohio"
        stateName(228) = "Colorado"
        stateName(229) = "New York"
        stateName(230) = "Pennsylvania"
        stateName(231) = "Louisiana"
        stateName(232) = "New York"
        stateName(233) = "New York"
        stateName(234) = "Iowa"
        stateName(235) = "Florida"
        stateName(236) = "Illinois"
        stateName(237) = "Texas"
        stateName(238) = "New York"
        stateName(239) = "Colorado"
        stateName(240) = "Montana"
        stateName(241) = "New Jersey"
        stateName(242) = "Nevada"
        stateName(243) = "Washington"
        stateName(244) = "California"
        stateName(245) = "Texas"
        stateName(246) = "Texas"
        stateName(247) = "North Dakota"
        stateName(248) = "Washington"
        stateName(249) = "Minnesota"
        stateName(250) = "Minnesota"
        stateName(251) = "District Of Columbia"
        stateName(252) = "New York"
        stateName(253) = "Alaska"
        stateName(254) = "Texas"
        stateName(255) = "Ohio"
        stateName(256) = "Massachusetts"
        stateName(257) = "Minnesota"
        stateName(258) = "Nebraska"
        stateName(259) = "Arkansas"
        stateName(260) = "Florida"
        stateName(261) = "Michigan"
        stateName(262) = "Pennsylvania"
        stateName(263) = "Delaware"
        stateName(264) = "Florida"
        stateName(265) = "Wyoming"
        stateName(266) = "Alabama"
        stateName(267) = "Tennessee"
        stateName(268) = "Michigan"
        stateName(269) = "Michigan"
        stateName(270) = "Michigan"
        stateName(271) = "Maine"
        stateName(272) = "Idaho"
        stateName(273) = "Texas"
        stateName(274) = "California"
        stateName(275) = "Iowa"
        stateName(276) = "Wisconsin"
        stateName(277) = "Wisconsin"
        stateName(278) = "New York"
        stateName(279) = "Massachusetts"
        stateName(280) = "Oregon"
        stateName(281) = "Nevada"
        stateName(282) = "Massachusetts"
        stateName(283) = "Wyoming"
        stateName(284) = "California"
        stateName(285) = "Louisiana"
        stateName(286) = "Michigan"
        stateName(287) = "Pennsylvania"
        stateName(288) = "Florida"
        stateName(289) = "Ohio"
        stateName(290) = "Ohio"
        stateName(291) = "Wyoming"
        stateName(292) = "Pennsylvania"
        stateName(293) = "Alabama"
        stateName(294) = "Alaska"
        stateName(295) = "Hawaii"
        stateName(296) = "New York"
        stateName(297) = "Minnesota"
        stateName(298) = "Nevada"
        stateName(299) = "Indiana"
        stateName(300) = "Minnesota"
        stateName(301) = "Oklahoma"
        stateName(302) = "Alaska"
        stateName(303) = "Massachusetts"
        stateName(304) = "California"
        stateName(305) = "Illinois"
        stateName(306) = "New York"
        stateName(307) = "Washington"
        stateName(308) = "New York"
        stateName(309) = "Kentucky"
        stateName(310) = "Texas"
        stateName(311) = "Alaska"
        stateName(312) = "Illinois"
        stateName(313) = "Iowa"
        stateName(314) = "Kansas"
        stateName(315) = "Illinois"
        stateName(316) = "Rhode Island"
        stateName(317) = "New Jersey"
        stateName(318) = "Pennsylvania"
        stateName(319) = "Tennessee"
        stateName(320) = "California"
        stateName(321) = "Texas"
        stateName(322) = "Connecticut"
        stateName(323) = "Florida"
        stateName(324) = "Tennessee"
        stateName(325) = "Texas"
        stateName(326) = "Utah"
        stateName(327) = "Virginia"
        stateName(328) = "Alaska"
        stateName(329) = "Texas"
        stateName(330) = "Connecticut"
        stateName(331) = "Massachusetts"
        stateName(332) = "New Hampshire"
        stateName(333) = "New York"
        stateName(334) = "New Jersey"
        stateName(335) = "Wyoming"
        stateName(336) = "Maine"
        stateName(337) = "Wisconsin"
        stateName(338) = "California"
        stateName(339) = "Hawaii"
        stateName(340) = "New Jersey"
        stateName(341) = "Washington"
        stateName(342) = "Arkansas"
        stateName(343) = "California"
        stateName(344) = "Indiana"
        stateName(345) = "Missouri"
        stateName(346) = "New Mexico"
        stateName(347) = "Missouri"
        stateName(348) = "Georgia"
        stateName(349) = "Michigan"
        stateName(350) = "Oregon"
        stateName(351) = "California"
        stateName(352) = "Illinois"
        stateName(353) = "Arizona"
        stateName(354) = "California"
        stateName(355) = "Oregon"
        stateName(356) = "New Jersey"
        stateName(357) = "Illinois"
        stateName(358) = "Michigan"
        stateName(359) = "Louisiana"
        stateName(360) = "Texas"
        stateName(361) = "Illinois"
        stateName(362) = "Kansas"
        stateName(363) = "North Carolina"
        stateName(364) = "Texas"
        stateName(365) = "Nebraska"
        stateName(366) = "Montana"
        stateName(367) = "Alabama"
        stateName(368) = "Missouri"
        stateName(369) = "Utah"
        stateName(370) = "Vermont"
        stateName(371) = "Virginia"
        stateName(372) = "Montana"
        stateName(373) = "Michigan"
        stateName(374) = "California"
        stateName(375) = "Michigan"
        stateName(376) = "Hawaii"
        stateName(377) = "Louisiana"
        stateName(378) = "California"
        stateName(379) = "Louisiana"
        stateName(380) = "California"
        stateName(381) = "Montana"
        stateName(382) = "Massachusetts"
        stateName(383) = "Indiana"
        stateName(384) = "Utah"
        stateName(385) = "Virginia"
        stateName(386) = "Illinois"
        stateName(387) = "New Hampshire"
        stateName(388) = "Indiana"
        stateName(389) = "Pennsylvania"
        stateName(390) = "Arizona"
        stateName(391) = "Texas"
        stateName(392) = "Minnesota"
        stateName(393) = "California"
        stateName(394) = "Louisiana"
        stateName(395) = "South Dakota"
        stateName(396) = "Texas"
        stateName(397) = "Pennsylvania"
        stateName(398) = "Wyoming"
        stateName(399) = "Georgia"
        stateName(400) = "North Dakota"
        stateName(401) = "Michigan"
        stateName(402) = "California"
        stateName(403) = "California"
        stateName(404) = "Nebraska"
        stateName(405) = "Texas"
        stateName(406) = "New Jersey"
        stateName(407) = "California"
        stateName(408) = "Texas"
        stateName(409) = "Massachusetts"
        stateName(410) = "Wisconsin"
        stateName(411) = "Texas"
        stateName(412) = "Michigan"
        stateName(413) = "New Mexico"
        stateName(414) = "New York"
        stateName(415) = "North Carolina"
        stateName(416) = "New York"
        stateName(417) = "District Of Columbia"
        stateName(418) = "Maryland"
        stateName(419) = "Montana"
        stateName(420) = "Hawaii"
        stateName(421) = "Washington"
        stateName(422) = "Texas"
        stateName(423) = "California"
        stateName(424) = "District Of Columbia"
        stateName(425) = "Indiana"
        stateName(426) = "Illinois"
        stateName(427) = "Pennsylvania"
        stateName(428) = "Texas"
        stateName(429) = "Texas"
        stateName(430) = "Wisconsin"
        stateName(431) = "Alabama"
        stateName(432) = "Pennsylvania"
        stateName(433) = "Washington"
        stateName(434) = "Alabama"
        stateName(435) = "California"
        stateName(436) = "District Of Columbia"
        stateName(437) = "Ohio"
        stateName(438) = "Kansas"
        stateName(439) = "Kansas"
        stateName(440) = "Texas"
        stateName(441) = "New York"
        stateName(442) = "Vermont"
        stateName(443) = "Ohio"
        stateName(444) = "Illinois"
        stateName(445) = "New York"
        stateName(446) = "Illinois"
        stateName(447) = "New York"
        stateName(448) = "South Dakota"
        stateName(449) = "Connecticut"
        stateName(450) = "Colorado"
        stateName(451) = "Colorado"
        stateName(452) = "Connecticut"
        stateName(453) = "District Of Columbia"
        stateName(454) = "Indiana"
        stateName(455) = "Illinois"
        stateName(456) = "Louisiana"
        stateName(457) = "Texas"
        stateName(458) = "Illinois"
        stateName(459) = "Alaska"
        stateName(460) = "Wyoming"
        stateName(461) = "California"
        stateName(462) = "Illinois"
        stateName(463) = "Missouri"
        stateName(464) = "Texas"
        stateName(465) = "New York"
        stateName(466) = "North Carolina"
        stateName(467) = "Wisconsin"
        stateName(468) = "North Carolina"
        stateName(469) = "Arkansas"
        stateName(470) = "Alaska"
        stateName(471) = "Alaska"
        stateName(472) = "California"
        stateName(473) = "New York"
        stateName(474) = "Georgia"
        stateName(475) = "California"
        stateName(476) = "Indiana"
        stateName(477) = "Wyoming"
        stateName(478) = "Texas"
        stateName(479) = "New York"
        stateName(480) = "Florida"
        stateName(481) = "Ohio"
        stateName(482) = "Colorado"
        stateName(483) = "District Of Columbia"
        stateName(484) = "Indiana"
        stateName(485) = "New York"
        stateName(486) = "Ohio"
        stateName(487) = "New York"
        stateName(488) = "Connecticut"
        stateName(489) = "North Carolina"
        stateName(490) = "Arkansas"
        stateName(491) = "California"
        stateName(492) = "Oregon"
        stateName(493) = "Tennessee"
        stateName(494) = "Colorado"
        stateName(495) = "Ohio"
        stateName(496) = "California"
        stateName(497) = "Indiana"
        stateName(498) = "Louisiana"
        stateName(499) = "North Carolina"
        stateName(500) = "California"
        stateName(501) = "Indiana"
        stateName(502) = "Illinois"
        stateName(503) = "Texas"
        stateName(504) = "Illinois"
        stateName(505) = "Georgia"
        stateName(506) = "Florida"
        stateName(507) = "Minnesota"
        stateName(508) = "California"
        stateName(509) = "Colorado"
        stateName(510) = "Texas"
        stateName(511) = "Tennessee"
        stateName(512) = "Texas"
        stateName(513) = "California"
        stateName(514) = "Indiana"
        stateName(515) = "Massachusetts"
        stateName(516) = "Tennessee"
        stateName(517) = "Illinois"
        stateName(518) = "Missouri"
        stateName(519) = "South Carolina"
        stateName(520) = "Georgia"
        stateName(521) = "Massachusetts"
        stateName(522) = "North Carolina"
        stateName(523) = "Ohio"
        stateName(524) = "Washington"
        stateName(525) = "Missouri"
        stateName(526) = "New York"
        stateName(527) = "Texas"
        stateName(528) = "Hawaii"
        stateName(529) = "Kentucky"
        stateName(530) = "North Carolina"
        stateName(531) = "Michigan"
        stateName(532) = "Massachusetts"
        stateName(533) = "Michigan"
        stateName(534) = "Missouri"
        stateName(535) = "Texas"
        stateName(536) = "California"
        stateName(537) = "Idaho"
        stateName(538) = "California"
        stateName(539) = "Michigan"
        stateName(540) = "New Hampshire"
        stateName(541) = "Idaho"
        stateName(542) = "Missouri"
        stateName(543) = "Michigan"
        stateName(544) = "North Carolina"
        stateName(545) = "Arizona"
        stateName(546) = "Florida"
        stateName(547) = "Texas"
        stateName(548) = "Missouri"
        stateName(549) = "North Carolina"
        stateName(550) = "Ohio"
        stateName(551) = "Massachusetts"
        stateName(552) = "Minnesota"
        stateName(553) = "Massachusetts"
        stateName(554) = "Pennsylvania"
        stateName(555) = "Pennsylvania"
        stateName(556) = "Iowa"
        stateName(557) = "Pennsylvania"
        stateName(558) = "South Carolina"
        stateName(559) = "Connecticut"
        stateName(560) = "New York"
        stateName(561) = "Rhode Island"
        stateName(562) = "New York"
        stateName(563) = "Texas"
        stateName(564) = "Arizona"
        stateName(565) = "Illinois"
        stateName(566) = "New York"
        stateName(567) = "Illinois"
        stateName(568) = "Massachusetts"
        stateName(569) = "Utah"
        stateName(570) = "Vermont"
        stateName(571) = "Virginia"
        stateName(572) = "California"
        stateName(573) = "New York"
        stateName(574) = "Texas"
        stateName(575) = "Washington"
        stateName(576) = "Kentucky"
        stateName(577) = "Kentucky"
        stateName(578) = "North Carolina"
        stateName(579) = "Vermont"
        stateName(580) = "Kansas"
        stateName(581) = "Tennessee"
        stateName(582) = "Tennessee"
        stateName(583) = "Arizona"
        stateName(584) = "Louisiana"
        stateName(585) = "New York"
        stateName(586) = "California"
        stateName(587) = "Louisiana"
        stateName(588) = "New York"
        stateName(589) = "Ohio"
        stateName(590) = "Massachusetts"
        stateName(591) = "Ohio"
        stateName(592) = "Utah"
        stateName(593) = "Virginia"
        stateName(594) = "Washington"
        stateName(595) = "Minnesota"
        stateName(596) = "Alaska"
        stateName(597) = "Michigan"
        stateName(598) = "Kentucky"
        stateName(599) = "New Jersey"
        stateName(600) = "California"
        stateName(601) = "Illinois"
        stateName(602) = "Ohio"
        stateName(603) = "New York"
        stateName(604) = "Georgia"
        stateName(605) = "Iowa"
        stateName(606) = "Nevada"
        stateName(607) = "New Jersey"
        stateName(608) = "California"
        ' Last state. Its index must match the last entries of staturl and namstat and
        ' stationCount.
        stateName(609) = "New York"

        ' dodanie nazwy stanu, formatowanie itd.

        For I = 1 To stationCount
            ' Example: "WGN 720 AM" in Illinois becomes " -- WGN 720 AM - Illinois", 25
            ' characters.
            namstat(I) = " -- " & namstat(I) & " - " & stateName(I)
            ' Length of one decorated copy, taken before the repetition below. Timer1_Tick uses it
            ' as the repeat period of the scrolling text.
            lennam(I) = Len(namstat(I))
            ' Cleared for each station, so copies never carry over from the previous name.
            nam = ""
            ' Adds Int(100 / L) extra copies, so the total length is always over 104 characters.
            ' That leaves room for the 22-character window and for the wrap target. Example: L =
            ' 25 gives 4 extra copies, 5 in all, and 129 characters with the closing " -- ". L is
            ' never 0, because " -- " and " - " alone give 7.
            For J = 1 To Int(100 / Len(namstat(I)))
                ' namstat(I) still holds one decorated copy inside this loop, because it is
                ' reassigned only after Next J. Each pass therefore appends exactly one copy, not
                ' the growing string.
                nam = nam & namstat(I)
            Next J
            ' The closing " -- " matches the start of every copy. This keeps the string periodic
            ' with period L right up to its last character, and the wrap in Timer1_Tick depends on
            ' that.
            namstat(I) = namstat(I) & nam & " -- "
        Next I
        ' Covers a saved station of 0 or one beyond the list, for example from an unreadable line.
        ' Index 0 and indexes past 609 hold no URL or name.
        If acstat > stationCount Or acstat < 1 Then
            ' Rnd returns values from 0 up to but not including 1, so this picks a station from 1
            ' to stationCount.
            acstat = Int(Rnd() * stationCount) + 1
            ' Keeps the random pick at or below stationCount before it is used as an index.
            If acstat > stationCount Then acstat = stationCount

        End If
        '----------
        Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
        ' The station bar grows from 1 px at station 1 to 170 px at station 609, the designer
        ' width of PictureBox2. Example: station 305 gives 1 + Int(169 * 305 / 609) = 1 + 84 = 85.
        PictureBox2.Width = 1 + Int(169 * acstat / stationCount)     ' 169 to szerokosc bar stacji
        ' The bar is 0.6 px per volume step, so 100 gives 60 px, the designer width of
        ' PictureBox1, and 50 gives 30.
        PictureBox1.Width = Int(rvol * 0.6)                         ' wielkosc głosnosci
        ' acstat is already within 1 to stationCount here. Assigning URL is what switches the
        ' stream.
        AxWindowsMediaPlayer1.URL = staturl(acstat)                   ' adres wstepny stacji
        ' rvol is used only in this Sub. Later volume changes go straight to the player, and the
        ' file takes its value from the player.
        AxWindowsMediaPlayer1.settings.volume = rvol                  ' volume standardowe
    End Sub
    ''' <summary>
    ''' Next station, wrapping from stationCount back to 1. It also cancels store mode.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Stepping ends store mode, so the station must be chosen before Button12 is pressed.
        If storeMode = 1 Then
            ' Leaving store mode before the step means a later preset press tunes and does not
            ' store.
            storeMode = 0
            ' The integer 0 converts to False and hides the store-mode indicator.
            PictureBox3.Visible = 0
        End If
        ' Moves one position in list order. Because of the duplicate entries, some steps play the
        ' same stream with a new name or state.
        acstat = acstat + 1
        ' 609 wraps to 1.
        If acstat > stationCount Then acstat = 1
        ' One counter shared by both station-step buttons and both volume buttons: the fifth press
        ' of any of them writes the file and restarts the count.
        pressCount = pressCount + 1
        ' Example: presses one to four only count, the fifth writes the file, and the count starts
        ' again from zero.
        If pressCount >= 5 Then
            ' Reset before the write, so the next save again needs five more presses.
            pressCount = 0
            ' File layout, 13 lines: presets 1 to 11 (station index, 0 = empty), then the active
            ' station, then the player's current volume. StreamWriter overwrites the whole file.
            ' The bare name resolves against the current working directory, not the program
            ' folder. Form1_Load reads the lines back in this order.
            Using writer As New System.IO.StreamWriter("wrscon.txt")
                ' Writes all eleven preset slots first, as Form1_Load expects to read them.
                For I = 1 To 11
                    writer.WriteLine(presets(I))
                Next I
                ' Saved after the wrap, so the file holds the new station, not the one just left.
                writer.WriteLine(acstat)
                ' Reads the volume from the player, not rvol, so any change made since Form1_Load
                ' is kept.
                writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
            End Using
        End If
        ' Restarts the scroll at the first character, because the old position means nothing for a
        ' different name.
        scrollStart = 1
        ' Updates the label at once instead of waiting up to one timer tick, so the new name
        ' appears on the press.
        Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
        ' Same scaling as in Form1_Load: 1 px at station 1, 170 px at station 609.
        PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
        ' Set after the save, so the file already names the new station when the stream switches.
        AxWindowsMediaPlayer1.URL = staturl(acstat)
    End Sub
    ''' <summary>
    ''' Previous station, wrapping from 1 to stationCount. It also cancels store mode.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Leaving store mode here means stepping down, like stepping up, cancels a pending store.
        If storeMode = 1 Then
            ' Clearing the flag returns the preset buttons to tuning.
            storeMode = 0
            ' Hides the store-mode indicator to match.
            PictureBox3.Visible = 0
        End If
        ' Moves one position back in list order.
        acstat = acstat - 1
        ' Below 1 wraps to the last station.
        If acstat < 1 Then acstat = stationCount
        ' The same counter as the other step and volume buttons, so mixing presses still saves on
        ' every fifth.
        pressCount = pressCount + 1
        ' Fires on the fifth shared press.
        If pressCount >= 5 Then
            ' Restarts the shared count before the write.
            pressCount = 0
            ' Overwrites the whole file with the same 13-line layout.
            Using writer As New System.IO.StreamWriter("wrscon.txt")
                ' Eleven preset slots first.
                For I = 1 To 11
                    writer.WriteLine(presets(I))
                Next I
                ' Saved after the wrap. Stepping back from 1 saves 609.
                writer.WriteLine(acstat)
                ' The player's current volume, the third value Form1_Load reads.
                writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
            End Using
        End If
        ' The new name starts scrolling from its beginning.
        scrollStart = 1
        ' Shows the first 22 characters of the new station at once.
        Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
        ' Example: wrapping from 1 to 609 gives 1 + Int(102921 / 609) = 1 + 169 = 170 px, the full
        ' bar.
        PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
        ' Switches the stream to the newly selected entry.
        AxWindowsMediaPlayer1.URL = staturl(acstat)
    End Sub
    ''' <summary>
    ''' Volume up by 5 per press. It also cancels store mode.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Any volume press also ends a pending store.
        If storeMode = 1 Then
            storeMode = 0
            PictureBox3.Visible = 0
        End If
        ' Counted together with the station steps.
        pressCount = pressCount + 1
        ' The fifth shared press triggers a save.
        If pressCount >= 5 Then
            ' Resets the shared count.
            pressCount = 0
            ' The file is written before the change below, so the saved volume is the one from
            ' before this press. The exit and close saves record the final value.
            Using writer As New System.IO.StreamWriter("wrscon.txt")
                ' Eleven preset slots first, in file order.
                For I = 1 To 11
                    writer.WriteLine(presets(I))
                Next I
                ' Station index, which volume presses never change.
                writer.WriteLine(acstat)
                ' Read before the +5 below, so this value is one step behind.
                writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
            End Using
        End If
        ' The step changes the player's volume directly; rvol is not touched.
        AxWindowsMediaPlayer1.settings.volume = AxWindowsMediaPlayer1.settings.volume + 5
        ' Example: volume 55 gives Int(33.0) = 33 px.
        PictureBox1.Width = Int(AxWindowsMediaPlayer1.settings.volume * 0.6)
    End Sub
    ''' <summary>
    ''' Volume down by 5 per press. It also cancels store mode.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' A volume press also ends a pending store.
        If storeMode = 1 Then
            storeMode = 0
            PictureBox3.Visible = 0
        End If
        ' Same shared counter as the other three buttons.
        pressCount = pressCount + 1
        ' The fifth shared press triggers a save.
        If pressCount >= 5 Then
            ' Resets the shared count.
            pressCount = 0
            ' The same overwrite and layout as the other saves.
            Using writer As New System.IO.StreamWriter("wrscon.txt")
                ' Eleven preset slots first.
                For I = 1 To 11
                    writer.WriteLine(presets(I))
                Next I
                ' Station index, unchanged by volume presses.
                writer.WriteLine(acstat)
                ' Saved before the step below, so the file lags one step here too.
                writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
            End Using
        End If
        ' Same rule as Button18_Click, in the other direction.
        AxWindowsMediaPlayer1.settings.volume = AxWindowsMediaPlayer1.settings.volume - 5
        ' The width comes from the value read back from the player, so the bar shows what the
        ' player holds. Example: 45 gives Int(27.0) = 27 px.
        PictureBox1.Width = Int(AxWindowsMediaPlayer1.settings.volume * 0.6)
    End Sub
    ''' <summary>
    ''' Preset slot 1. In store mode it saves the current station into the slot; otherwise it tunes
    ''' to the stored station. Either way the file is rewritten.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' One test chooses the mode: store the current station or tune to the slot. Step and
        ' volume presses never reach here, so only Button12 can set store mode.
        If storeMode = 1 Then
            ' Stores the current station's index in slot 1, and store mode ends after this one
            ' slot. Storing another slot needs Button12 again.
            presets(1) = acstat
            ' One store per Button12 press.
            storeMode = 0
            ' Hides the indicator now that the store is done.
            PictureBox3.Visible = 0

        Else
            ' Tunes only when the slot holds 1 to stationCount. An empty slot (0, or a line Val
            ' could not read) does nothing. So does an index left above stationCount after the list
            ' shrinks.
            If presets(1) >= 1 And presets(1) <= stationCount Then
                ' The slot held a valid index, so it becomes the active station. All later
                ' displays and saves use it.
                acstat = presets(1)
                ' The new name scrolls from its beginning.
                scrollStart = 1
                ' Shows the new name at once, not on the next tick.
                Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
                ' Same bar scaling as the step buttons. Example: a slot holding 100 gives 28 px.
                PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
                ' Switches the stream, but only for a valid slot. An empty slot leaves playback
                ' alone.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' The file is written on every preset press, in either mode, so a newly stored preset is
        ' kept even if the program never closes normally. The press counter is not involved.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Writes the slots after any store above, so a new preset is on disk before the
            ' handler returns.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' After a tune this is the preset's station; after a store it is unchanged.
            writer.WriteLine(acstat)
            ' The player's current volume, the third value Form1_Load reads.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        ' Gives focus to PictureBox1, the volume bar, after the press.
        Me.PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Preset slot 2, with the same rules as Button1_Click.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same choice between store and tune as slot 1.
        If storeMode = 1 Then
            ' Overwrites slot 2 without asking, even if it already held a station.
            presets(2) = acstat
            ' Store mode ends after one slot.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        Else
            ' Example: presets(2) = 0 fails the first test, so the press only rewrites the file
            ' with unchanged values.
            If presets(2) >= 1 And presets(2) <= stationCount Then
                ' A valid slot becomes the active station.
                acstat = presets(2)
                ' Restarts the scroll for the new name.
                scrollStart = 1
                ' Shows the new name at once.
                Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
                ' Example: presets(2) = 609 gives the full 170 px bar.
                PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
                ' Switches the stream to the stored station.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Written on every press of this button, in either mode.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Eleven slots, including the one just stored.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station after any tune above.
            writer.WriteLine(acstat)
            ' The current player volume.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        ' Gives focus to PictureBox1 after the press.
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Preset slot 3, with the same rules as Button1_Click.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same choice between store and tune as slot 1.
        If storeMode = 1 Then
            ' Stores the current index in slot 3. The preset keeps the index, not the URL or name.
            presets(3) = acstat
            ' Store mode ends after this slot.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        Else
            ' Both ends of the range are included, so 1 and stationCount are valid presets.
            If presets(3) >= 1 And presets(3) <= stationCount Then
                ' A valid slot becomes the active station.
                acstat = presets(3)
                ' Restarts the scroll for the new name.
                scrollStart = 1
                ' Shows the new name at once.
                Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
                ' Same bar scaling as the step buttons.
                PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
                ' Switches the stream to the stored station.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Written on every press, in either mode.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Eleven slots in file order.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station after any tune.
            writer.WriteLine(acstat)
            ' The current player volume.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        ' Gives focus to PictureBox1 after the press.
        Me.PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Preset slot 4, with the same rules as Button1_Click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Same choice between store and tune as slot 1.
        If storeMode = 1 Then
            ' Stores the current index in slot 4, replacing any earlier value.
            presets(4) = acstat
            ' One store per Button12 press.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        Else
            ' Example: a slot holding 650 after the list shrank to 609 fails the upper test, so
            ' nothing is tuned.
            If presets(4) >= 1 And presets(4) <= stationCount Then
                ' A valid slot becomes the active station.
                acstat = presets(4)
                ' Restarts the scroll.
                scrollStart = 1
                ' Shows the new name at once.
                Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
                ' Same bar scaling as elsewhere.
                PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
                ' Switches the stream.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Written on every press.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Eleven slots in file order.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station after any tune.
            writer.WriteLine(acstat)
            ' The current player volume.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        ' Gives focus to PictureBox1 after the press.
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Preset slot 5, with the same rules as Button1_Click.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Same choice between store and tune as slot 1.
        If storeMode = 1 Then
            ' Stores the current index in slot 5.
            presets(5) = acstat
            ' Store mode ends.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        Else
            ' Accepts 1 to stationCount only, so a slot holding 0 counts as empty.
            If presets(5) >= 1 And presets(5) <= stationCount Then
                ' A valid slot becomes the active station.
                acstat = presets(5)
                ' Restarts the scroll.
                scrollStart = 1
                ' Shows the new name at once.
                Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
                ' Same bar scaling as elsewhere.
                PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
                ' Switches the stream.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Written on every press, with no press counting.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Eleven slots in file order.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station after any tune.
            writer.WriteLine(acstat)
            ' The current player volume.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        ' Gives focus to PictureBox1 after the press.
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Preset slot 6, with the same rules as Button1_Click.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Same choice between store and tune as slot 1.
        If storeMode = 1 Then
            ' Stores the current index in slot 6.
            presets(6) = acstat
            ' Store mode ends.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        Else
            ' Range test as in the other slots.
            If presets(6) >= 1 And presets(6) <= stationCount Then
                ' A valid slot becomes the active station.
                acstat = presets(6)
                ' Restarts the scroll.
                scrollStart = 1
                ' Shows the new name at once.
                Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
                ' Same bar scaling.
                PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
                ' Switches the stream.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Written on every press.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Eleven slots in file order.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station after any tune.
            writer.WriteLine(acstat)
            ' The current player volume.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        ' Gives focus to PictureBox1 after the press.
        Me.PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Preset slot 7, with the same rules as Button1_Click.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Same choice between store and tune as slot 1.
        If storeMode = 1 Then
            ' Stores the current index in slot 7.
            presets(7) = acstat
            ' Store mode ends.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        Else
            ' Range test as in the other slots.
            If presets(7) >= 1 And presets(7) <= stationCount Then
                ' A valid slot becomes the active station.
                acstat = presets(7)
                ' Restarts the scroll.
                scrollStart = 1
                ' Shows the new name at once.
                Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
                ' Same bar scaling.
                PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
                ' Switches the stream.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Written on every press.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Eleven slots in file order.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station after any tune.
            writer.WriteLine(acstat)
            ' The current player volume.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        ' Gives focus to PictureBox1 after the press.
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Preset slot 8, with the same rules as Button1_Click.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Same choice between store and tune as slot 1.
        If storeMode = 1 Then
            ' Stores the current index in slot 8.
            presets(8) = acstat
            ' Store mode ends.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        Else
            ' Range test as in the other slots.
            If presets(8) >= 1 And presets(8) <= stationCount Then
                ' A valid slot becomes the active station.
                acstat = presets(8)
                ' Restarts the scroll.
                scrollStart = 1
                ' Shows the new name at once.
                Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
                ' Same bar scaling.
                PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
                ' Switches the stream.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Written on every press.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Eleven slots in file order.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station after any tune.
            writer.WriteLine(acstat)
            ' The current player volume.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        ' Gives focus to PictureBox1 after the press.
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Preset slot 9, with the same rules as Button1_Click.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Same choice between store and tune as slot 1.
        If storeMode = 1 Then
            ' Stores the current index in slot 9.
            presets(9) = acstat
            ' Store mode ends.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        Else
            ' Range test as in the other slots.
            If presets(9) >= 1 And presets(9) <= stationCount Then
                ' A valid slot becomes the active station.
                acstat = presets(9)
                ' Restarts the scroll.
                scrollStart = 1
                ' Shows the new name at once.
                Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
                ' Same bar scaling.
                PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
                ' Switches the stream.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Written on every press.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Eleven slots in file order.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station after any tune.
            writer.WriteLine(acstat)
            ' The current player volume.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        ' Gives focus to PictureBox1 after the press.
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset slot 10, with the same rules as Button1_Click.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Same choice between store and tune as slot 1.
        If storeMode = 1 Then
            ' Stores the current index in slot 10.
            presets(10) = acstat
            ' Store mode ends.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        Else
            ' Range test as in the other slots.
            If presets(10) >= 1 And presets(10) <= stationCount Then
                ' A valid slot becomes the active station.
                acstat = presets(10)
                ' Restarts the scroll.
                scrollStart = 1
                ' Shows the new name at once.
                Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
                ' Same bar scaling.
                PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
                ' Switches the stream.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Written on every press.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Eleven slots in file order.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station after any tune.
            writer.WriteLine(acstat)
            ' The current player volume.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        ' Gives focus to PictureBox1 after the press.
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Preset slot 11, with the same rules as Button1_Click.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Slot 11 is the last slot that is saved and loaded. presets holds more entries, but no
        ' file line carries them.
        If storeMode = 1 Then
            ' Stores the current index in slot 11.
            presets(11) = acstat
            ' Store mode ends.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        Else
            ' Range test as in the other slots.
            If presets(11) >= 1 And presets(11) <= stationCount Then
                ' A valid slot becomes the active station.
                acstat = presets(11)
                ' Restarts the scroll.
                scrollStart = 1
                ' Shows the new name at once.
                Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)
                ' Same bar scaling.
                PictureBox2.Width = 1 + Int(169 * acstat / stationCount)
                ' Switches the stream.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If

        End If
        ' Written on every press.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Eleven slots in file order. The eleventh is the last line before the station.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station after any tune.
            writer.WriteLine(acstat)
            ' The current player volume.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        ' Gives focus to PictureBox1 after the press.
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Toggles store mode. PictureBox3 follows storeMode; 1 and 0 convert to True and False.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' The shown code sets storeMode only to 0 or 1, so the Else branch handles 1.
        If storeMode = 0 Then
            ' The next preset press will store, unless a step, volume or minimize press cancels it
            ' first.
            storeMode = 1
            ' Shows the indicator while a store is pending.
            PictureBox3.Visible = 1
        Else
            ' A second press cancels without storing anything.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        End If
    End Sub
    ''' <summary>
    ''' Minimizing cancels store mode. While minimized, Timer1 puts the scrolling text in the window
    ''' title.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Minimizing drops a pending store, so restoring the window never leaves a preset press
        ' armed to overwrite a slot.
        If storeMode = 1 Then
            ' Clears the flag.
            storeMode = 0
            ' Hides the indicator.
            PictureBox3.Visible = 0
        End If
        ' Playback goes on. Only the window state changes, and Timer1_Tick reacts to it on its
        ' next tick.
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Saves presets, station and volume, then ends the program.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Saves here because End stops the program at once, and Form1_FormClosed with its own save
        ' never runs.
        Using writer As New System.IO.StreamWriter("wrscon.txt")
            ' Eleven preset slots first, as Form1_Load reads them.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station at exit.
            writer.WriteLine(acstat)
            ' The final player volume, including presses since the last periodic save.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
        End
    End Sub
    ''' <summary>
    ''' Runs when the window is closed normally. It writes the same 13-line layout that Form1_Load
    ''' reads back.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Overwrites the file on close, so the last station and volume are kept even when no fifth
        ' press came after them.
        Using writer As New System.IO.StreamWriter("wrscon.txt")             'przy zamykaniu
            ' Eleven preset slots first.
            For I = 1 To 11
                writer.WriteLine(presets(I))
            Next I
            ' The active station at close.
            writer.WriteLine(acstat)
            ' The player volume at close, read before the form is gone.
            writer.WriteLine(Me.AxWindowsMediaPlayer1.settings.volume)      ' volume
        End Using
    End Sub
    ''' <summary>
    ''' Runs every 150 ms (Timer1.Interval), so the name moves by about six or seven characters a
    ''' second. Each tick shows a 22-character window of the repeated name, then moves the window
    ''' one character to the right.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' DateString gives the date as month-day-year with dashes.
        Label2.Text = TimeOfDay + "  " + DateString                    ' wyswietla czas  drugiej lini
        ' Shows the window before moving it, so the first tick after a station change starts at
        ' character 1.
        Label1.Text = Mid(namstat(acstat), scrollStart, scrollWidth)        ' LICZBA POKAZYWANYCH LITER W PIERWSZEJ  LINII
        ' While minimized, the title carries the scrolling text, so it also scrolls on the
        ' taskbar.
        If Me.WindowState = FormWindowState.Minimized Then Me.Text = Label1.Text   ' formatowanie nazwy okna
        ' Puts the saved title back on every tick while the window is not minimized, so the title
        ' stops scrolling within one tick of a restore.
        If Me.WindowState <> FormWindowState.Minimized Then Me.Text = namap   ' formatowanie nazwy okna
        ' One character per tick.
        scrollStart = scrollStart + 1
        ' Fires once the next window would run past the end of the text. namstat(acstat) is one
        ' copy of length L repeated and closed with " -- ". That makes the whole string periodic
        ' with period L, so any position can be swapped for one a whole number of copies earlier.
        If scrollStart + scrollWidth > Len(namstat(acstat)) Then
            ' The number of whole copies that fit inside the 22-character window. It is 0 whenever
            ' one copy is longer than 22 characters.
            Dim wholeCopies As Integer = Int(scrollWidth / lennam(acstat))
            ' The new position holds the same text as the one it replaces, so the scroll looks
            ' continuous. For example, " -- WGN 720 AM - Illinois" has L = 25 and a total length
            ' of 129. The jump fires when scrollStart reaches 108 and gives 0*25 + 25 - 22 + 5 = 8,
            ' and position 8 shows the same 22 characters as position 108. For a short copy such as
            ' " -- KSKA - Alaska" (L = 17, total 106), wholeCopies = 1, the jump fires at 85 and the
            ' target is 17, which matches 85. This depends on lennam(acstat) being the length of
            ' exactly one copy.
            scrollStart = wholeCopies * lennam(acstat) + lennam(acstat) - scrollWidth + 5
        End If
    End Sub
End Class
