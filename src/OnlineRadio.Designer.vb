<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OnlineRadio
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OnlineRadio))
        Me.WB = New System.Windows.Forms.WebBrowser
        Me.RadioStations = New System.Windows.Forms.ListBox
        Me.RadioURLs = New System.Windows.Forms.ListBox
        Me.Addnewradiostation = New System.Windows.Forms.Panel
        Me.Save = New System.Windows.Forms.Button
        Me.Turl = New System.Windows.Forms.TextBox
        Me.Website = New System.Windows.Forms.Label
        Me.Tstationname = New System.Windows.Forms.TextBox
        Me.StationName = New System.Windows.Forms.Label
        Me.Remove = New System.Windows.Forms.Button
        Me.Add = New System.Windows.Forms.Button
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Bstop = New System.Windows.Forms.Button
        Me.BClose = New System.Windows.Forms.Button
        Me.Bpause = New System.Windows.Forms.Button
        Me.Addnewradiostation.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WB
        '
        Me.WB.Location = New System.Drawing.Point(148, 260)
        Me.WB.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WB.Name = "WB"
        Me.WB.Size = New System.Drawing.Size(61, 28)
        Me.WB.TabIndex = 1
        Me.WB.Visible = False
        '
        'RadioStations
        '
        Me.RadioStations.BackColor = System.Drawing.Color.White
        Me.RadioStations.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RadioStations.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioStations.ForeColor = System.Drawing.Color.Black
        Me.RadioStations.FormattingEnabled = True
        Me.RadioStations.ItemHeight = 14
        Me.RadioStations.Items.AddRange(New Object() {"City 101.6 FM Dubai", "Desi Radio", "Radio Teen Taal", "Bombay Bits Radio", "iM Radio", "Radio Tarana", "Bhangra Hits Live", "Masti Tunes", "Sun Rise Radio UK", "Kismat Radio UK", "SAM Radio USA", "Aag Radio Pakistan", "FM 100 Lahore", "Radio Nimbooda", "Bollywood Music Radio", "Punjabi Songs", "Craze FM", "AAHaa FM Chennai", "Europe Tamil Radio Germany", "BBC Radio World Service News (English)", "BBC Radio World Service News (Arabic)", "Superstar FM London", "Kalasam FM Canada", "Shyam Tamil Radio Chennai", "CTBC Tamil Radio Canada", "Thayagam SriLanka FM", "SLBC SriLanka FM", "OLI Singapore Tamil FM", "Shakthi FM SriLanka", "Deutsch German Hits (124 RadioStation)", "Arabic Songs (124 RadioStation)", "English Dance Songs (124 RadioStation)", "English Hits (124 RadioStation)", "English Love Songs (124 RadioStation)", "English Pop (124 RadioStation)", "English Remix Songs (124 RadioStation)", "Hip Hop Songs (124 RadioStation)", "New English Songs (124 RadioStation)", "Piano Instrumental (124 RadioStation)", "R And B (124 RadioStation)", "Spanish Dance Songs (124 RadioStation)", "UK Hits (124 RadioStation)", "Telugu India (Radio Khushi)", "Telugu Australia (Radio Khushi)", "Telugu UK (Radio Khushi)", "Telugu USA-EST (Radio Khushi)", "Telugu USA-PST (Radio Khushi)", "Joy Alukka FM India", "Malayalam FM USA", "Malayali FM USA", "Miracle FM", "AMEN FM SriLanka", "ETR Tamil FM Germany", "Express FM Malaysia", "IBC Tamil FM", "PCVEDA FM UK", "Aakasavani FM", "Teluguone FM Australia", "Teluguone FM India", "Teluguone FM USA (EST)", "Teluguone FM USA (GST)", "Teluguone FM USA (PST)", "Apna Radio USA", "Bollywoodmusic USA", "Bombaybeats FM", "Radionimbooda FM USA", "Akash Radio", "Amrit Bani", "Asian - Sound Radio", "Indo - Caribbean Radio", "NHK Online Radio", "Radio of India - Bhajans", "Radio of India - Bollywood", "Radio of India - Classical", "Sabras Radio", "Sanskar Radio", "Extamil Radio", "Merina - America Thamizhosai", "Nila FM", "Summa Radio Chennai", "Swarnaoli", "Tamils Njoy FM", "Tamiltunez FM 24/7", "Radio NRI", "CMR 101.3 FM", "AIR Tamil Radio", "DesiSoundz UK", "Desi Radio Panjabi"})
        Me.RadioStations.Location = New System.Drawing.Point(5, 12)
        Me.RadioStations.Name = "RadioStations"
        Me.RadioStations.ScrollAlwaysVisible = True
        Me.RadioStations.Size = New System.Drawing.Size(268, 196)
        Me.RadioStations.TabIndex = 2
        '
        'RadioURLs
        '
        Me.RadioURLs.FormattingEnabled = True
        Me.RadioURLs.Items.AddRange(New Object() {"http://radiotime.com/WebTuner.aspx?StationId=14329&", "http://thehindimusic.com/music/desi-radio-96-kbps/", "http://thehindimusic.com/music/radio-teentaal/", "http://thehindimusic.com/music/bombay-bits-online-radio/", "http://thehindimusic.com/music/im-online-hindi-radio/", "http://thehindimusic.com/music/online-fm-radio-tarana/", "http://www.apnaiptv.com/bhangrahits.asp", "http://www.apnaiptv.com/mastitunes.asp", "http://www.apnaiptv.com/sunrise.asp", "http://www.apnaiptv.com/kismatradiouk.asp", "http://www.apnaiptv.com/SamRadio.asp", "http://www.apnaiptv.com/aagradiopak.asp", "http://www.apnaiptv.com/FM100LHR.asp", "http://delicast.com/radio/India/Radio_Nimbooda", "http://delicast.com/radio/India/Bollywood_Music_Radio", "http://delicast.com/radio/India/Punjabi_songs", "http://delicast.com/radio/India/Craze_FM", "http://www.tamiltubevid.com/2007/10/aahaa-fm-listen-online.html", "http://www.tamiltubevid.com/2007/10/europe-tamil-radio-listen-now.html", "http://www.bbc.co.uk/mediaselector/ondemand/worldservice/meta/tx/live_news?bgc=00339" & _
                        "9&lang=en-ws&nbram=1&nbwm=1&ms3=2&ms_javascript=true&bbcws=1&size=au", "http://www.bbc.co.uk/mediaselector/ondemand/arabic/meta/tx/arabic_live?bgc=003399" & _
                        "&lang=ar&nbram=1&nbwm=1&ms3=18&ms_javascript=true&bbcws=1&size=au", "http://www.tamiltubevid.com/2007/10/superstar-fm-live-internet-radio-listen.html", "http://www.tamiltubevid.com/2007/10/kalasam-fm-canada-online-radio-listen.html", "http://www.tamiltubevid.com/2007/10/shyam-tamil-radio-listen-now.html", "http://www.tamiltubevid.com/2007/10/ctbc-tamil-radio-canada-listen-now.html", "http://www.tamiltubevid.com/2007/10/tamil-radio-thayagam-srilanka-fm-listen.html", "http://www.tamiltubevid.com/2007/10/slbc-srilanka-fm-tamil-fm-listen-now.html", "http://www.tamiltubevid.com/2007/10/tamil-fm-radio-oli-singapore-listen-now.html", "http://www.tamiltubevid.com/2007/10/shakthi-fm-live-tamil-internet-radio.html", "http://www.124radiostation.com/listen-my-radio-deutsch_german_hits.html", "http://www.124radiostation.com/listen-my-radio-arabic_songs.html", "http://www.124radiostat" & _
                        "ion.com/listen-my-radio-english_dance_songs.html", "http://www.124radiostation.com/listen-my-radio-english_hits.html", "http://www.124radiostation.com/listen-my-radio-english_love_songs.html", "http://www.124radiostation.com/listen-my-radio-english_pop.html", "http://www.124radiostation.com/listen-my-radio-english_remix_songs.html", "http://www.124radiostation.com/listen-my-radio-hip_hop_songs.html", "http://www.124radiostation.com/listen-my-radio-new_english_songs.html", "http://www.124radiostation.com/listen-my-radio-piano_instrumental.html", "http://www.124radiostation.com/listen-my-radio-r_and_b.html", "http://www.124radiostation.com/listen-my-radio-spanish_dance_songs.html", "http://www.124radiostation.com/listen-my-radio-uk_hits.html", "http://www.radiokhushi.com/radio.cgi?con=in", "http://www.radiokhushi.com/radio.cgi?con=aus", "http://www.radiokhushi.com/radio.cgi?con=gmt", "http://www.radiokhushi.com/radio.cgi?con=est", "http://www.radiokhushi.com/radio.cgi?con=pst", "http://www.tvmirchi.org/2008/03/joy-alukka-fm-india.html", "http://www.tvmirchi.org/2008/03/malayalam-fm-usa.html", "http://www.tvmirchi.org/2008/03/malayali-fm-usa.html", "http://www.tvmirchi.org/2008/03/miracle-fm.html", "http://www.tvmirchi.org/2008/03/amen-fm-srilanka.html", "http://www.tv" & _
                        "mirchi.org/2008/03/etr-tamil-fm-germany.html", "http://www.tvmirchi.org/2008/03/express-fm-malaysia.html", "http://www.tvmirchi.org/2008/03/ibc-tamil-fm-uk.html", "http://www.tvmirchi.org/2008/03/pcveda-fm-uk.html", "http://www.tvmirchi.org/2008/03/aakasavani-fm.html", "http://www.tvmirchi.org/2008/03/teluguone-fm-australia.html", "http://www.tvmirchi.org/2008/03/teluguone-fm-india.html", "http://www.tvmirchi.org/2008/03/teluguone-fm-usaest.html", "http://www.tvmirchi.org/2008/03/teluguone-fm-usagst.html", "http://www.tvmirchi.org/2008/03/teluguone-fm-usapst.html", "http://www.tvmirchi.org/2008/03/apna-radio-usa.html", "http://www.tvmirchi.org/2008/03/bollywoodmusic-usa.html", "http://www.tvmirchi.org/2008/03/bombaybeats-fm.html", "http://www.tvmirchi.org/2008/03/radionimbooda-fm-usa.html", "http://saarega.com/index.php?option=com_radio&l=1&radio=Akash_radio", "http://saarega.com/index.php?option=com_radio&l=1&radio=amritbani", "http://saarega.com/index.php?option=com_radio&l=1&radio=asian-soundradio", "http://saarega.com/index.php?option=com_radio&l=1&radio=indo-caribbean", "http://saarega.com/index.php?" & _
                        "option=com_radio&l=1&radio=NHK_online_radio", "http://www.indiachoice4u.com/radio/roibhajan.html", "http://saarega.com/index.php?option=com_radio&l=1&radio=radioofindia-bollywood", "http://www.indiachoice4u.com/radio/roiclassical.html", "http://www.indiachoice4u.com/radio/sabras.html", "http://www.indiachoice4u.com/radio/sanskarradio.html", "http://www.indiachoice4u.com/radio/extamil.html", "http://saarega.com/index.php?option=com_radio&l=0&radio=merina-america-thamizhosai", "http://saarega.com/index.php?option=com_radio&l=0&radio=nilafm", "http://saarega.com/index.php?option=com_radio&l=0&radio=summaradio", "http://saarega.com/index.php?option=com_radio&l=0&radio=swarnaoli", "http://saarega.com/index.php?option=com_radio&l=0&radio=tamilsnjoy-fm", "http://saarega.com/index.php?option=com_radio&l=0&radio=zeetamil", "http://saarega.com/index.php?option=com_radio&l=3&radio=radio-NRI", "http://www.cmr.fm/Client/Live.aspx", "http://www.airtamil.com/", "http://www.indiachoice4u.com/radio/desisoundz.html", "http://www.mediauk.com/content/player.muk?id=518"})
        Me.RadioURLs.Location = New System.Drawing.Point(130, 214)
        Me.RadioURLs.Name = "RadioURLs"
        Me.RadioURLs.ScrollAlwaysVisible = True
        Me.RadioURLs.Size = New System.Drawing.Size(55, 30)
        Me.RadioURLs.TabIndex = 3
        Me.RadioURLs.Visible = False
        '
        'Addnewradiostation
        '
        Me.Addnewradiostation.BackColor = System.Drawing.SystemColors.Control
        Me.Addnewradiostation.Controls.Add(Me.Save)
        Me.Addnewradiostation.Controls.Add(Me.Turl)
        Me.Addnewradiostation.Controls.Add(Me.Website)
        Me.Addnewradiostation.Controls.Add(Me.Tstationname)
        Me.Addnewradiostation.Controls.Add(Me.StationName)
        Me.Addnewradiostation.Location = New System.Drawing.Point(54, 284)
        Me.Addnewradiostation.Name = "Addnewradiostation"
        Me.Addnewradiostation.Size = New System.Drawing.Size(10, 19)
        Me.Addnewradiostation.TabIndex = 9
        '
        'Save
        '
        Me.Save.BackColor = System.Drawing.Color.White
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Save.Location = New System.Drawing.Point(23, 220)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(109, 28)
        Me.Save.TabIndex = 4
        Me.Save.Text = "SAVE"
        Me.Save.UseVisualStyleBackColor = False
        '
        'Turl
        '
        Me.Turl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Turl.Location = New System.Drawing.Point(76, 108)
        Me.Turl.Name = "Turl"
        Me.Turl.Size = New System.Drawing.Size(311, 21)
        Me.Turl.TabIndex = 3
        '
        'Website
        '
        Me.Website.BackColor = System.Drawing.Color.Transparent
        Me.Website.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Website.Location = New System.Drawing.Point(20, 108)
        Me.Website.Name = "Website"
        Me.Website.Size = New System.Drawing.Size(50, 22)
        Me.Website.TabIndex = 2
        Me.Website.Text = "URL "
        Me.Website.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tstationname
        '
        Me.Tstationname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tstationname.Location = New System.Drawing.Point(138, 59)
        Me.Tstationname.Name = "Tstationname"
        Me.Tstationname.Size = New System.Drawing.Size(249, 21)
        Me.Tstationname.TabIndex = 1
        '
        'StationName
        '
        Me.StationName.BackColor = System.Drawing.Color.Transparent
        Me.StationName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StationName.Location = New System.Drawing.Point(16, 59)
        Me.StationName.Name = "StationName"
        Me.StationName.Size = New System.Drawing.Size(116, 22)
        Me.StationName.TabIndex = 0
        Me.StationName.Text = "Station Name "
        Me.StationName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Remove
        '
        Me.Remove.BackColor = System.Drawing.Color.White
        Me.Remove.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Remove.Location = New System.Drawing.Point(89, 285)
        Me.Remove.Name = "Remove"
        Me.Remove.Size = New System.Drawing.Size(10, 15)
        Me.Remove.TabIndex = 10
        Me.Remove.Text = "REMOVE"
        Me.Remove.UseVisualStyleBackColor = False
        Me.Remove.Visible = False
        '
        'Add
        '
        Me.Add.BackColor = System.Drawing.Color.White
        Me.Add.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Add.Location = New System.Drawing.Point(114, 286)
        Me.Add.Name = "Add"
        Me.Add.Size = New System.Drawing.Size(10, 15)
        Me.Add.TabIndex = 8
        Me.Add.Text = "ADD"
        Me.Add.UseVisualStyleBackColor = False
        Me.Add.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(38, 284)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(10, 20)
        Me.TextBox4.TabIndex = 7
        Me.TextBox4.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(22, 284)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(10, 20)
        Me.TextBox3.TabIndex = 6
        Me.TextBox3.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(70, 283)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(10, 20)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 284)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(10, 20)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(37, 214)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(27, 26)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 214)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(31, 25)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 24
        Me.PictureBox3.TabStop = False
        '
        'Bstop
        '
        Me.Bstop.BackColor = System.Drawing.Color.Transparent
        Me.Bstop.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bstop.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bstop.ForeColor = System.Drawing.Color.Black
        Me.Bstop.Image = CType(resources.GetObject("Bstop.Image"), System.Drawing.Image)
        Me.Bstop.Location = New System.Drawing.Point(72, 245)
        Me.Bstop.Name = "Bstop"
        Me.Bstop.Size = New System.Drawing.Size(23, 20)
        Me.Bstop.TabIndex = 15
        Me.Bstop.UseVisualStyleBackColor = False
        Me.Bstop.Visible = False
        '
        'BClose
        '
        Me.BClose.BackColor = System.Drawing.Color.Transparent
        Me.BClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BClose.ForeColor = System.Drawing.Color.Black
        Me.BClose.Image = CType(resources.GetObject("BClose.Image"), System.Drawing.Image)
        Me.BClose.Location = New System.Drawing.Point(37, 251)
        Me.BClose.Name = "BClose"
        Me.BClose.Size = New System.Drawing.Size(18, 17)
        Me.BClose.TabIndex = 0
        Me.BClose.Text = "Exit"
        Me.BClose.UseVisualStyleBackColor = False
        Me.BClose.Visible = False
        '
        'Bpause
        '
        Me.Bpause.BackColor = System.Drawing.Color.Transparent
        Me.Bpause.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bpause.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bpause.ForeColor = System.Drawing.Color.Transparent
        Me.Bpause.Image = CType(resources.GetObject("Bpause.Image"), System.Drawing.Image)
        Me.Bpause.Location = New System.Drawing.Point(5, 251)
        Me.Bpause.Name = "Bpause"
        Me.Bpause.Size = New System.Drawing.Size(18, 14)
        Me.Bpause.TabIndex = 16
        Me.Bpause.UseVisualStyleBackColor = False
        Me.Bpause.Visible = False
        '
        'OnlineRadio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(301, 309)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.BClose)
        Me.Controls.Add(Me.Bpause)
        Me.Controls.Add(Me.Bstop)
        Me.Controls.Add(Me.RadioStations)
        Me.Controls.Add(Me.Remove)
        Me.Controls.Add(Me.Addnewradiostation)
        Me.Controls.Add(Me.Add)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.RadioURLs)
        Me.Controls.Add(Me.WB)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "OnlineRadio"
        Me.Text = "Online Radio"
        Me.Addnewradiostation.ResumeLayout(False)
        Me.Addnewradiostation.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WB As System.Windows.Forms.WebBrowser
    Friend WithEvents RadioStations As System.Windows.Forms.ListBox
    Friend WithEvents RadioURLs As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Add As System.Windows.Forms.Button
    Friend WithEvents Remove As System.Windows.Forms.Button
    Friend WithEvents Addnewradiostation As System.Windows.Forms.Panel
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Turl As System.Windows.Forms.TextBox
    Friend WithEvents Website As System.Windows.Forms.Label
    Friend WithEvents Tstationname As System.Windows.Forms.TextBox
    Friend WithEvents StationName As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Bstop As System.Windows.Forms.Button
    Friend WithEvents BClose As System.Windows.Forms.Button
    Friend WithEvents Bpause As System.Windows.Forms.Button
End Class
