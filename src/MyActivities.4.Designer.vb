Partial Class MyActivities
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MyActivities))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AlphabetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LearnAlpahbetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CatchAlphabetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColoredAlphabetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IdentifyAlphabetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyFirstNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CatchNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IdentifyNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CountingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpellingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LearnWordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhiteBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorBitesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaintBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalyticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemoryTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyWorldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyVideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyAudioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorldAroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NurseryRhymesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NaturalSoundsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAgentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddCursorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MissingLettersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MissingNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpellNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MathsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubstractionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpellWordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PuzzlesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnimalMatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip3 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MathMultiplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MathTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrawingPaperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClockToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalendarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnimalMatchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip4 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem70 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem71 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem72 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem76 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem77 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem78 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RomanNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumberToWordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem79 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem80 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem81 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem82 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem83 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculateAgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem84 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem85 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem86 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VocuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisualDictionaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem87 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem88 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem89 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem90 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem91 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem92 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalendarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem93 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem94 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem95 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScrambleNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem96 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem97 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem98 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem99 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem101 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhotoAlbumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyAddressBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyBirthdayListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TicTakToeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnakeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MovingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComputersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreenKidsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavingWaterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnergySourcesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem103 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem104 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem105 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip6 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem156 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem160 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem161 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem162 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem165 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem166 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem167 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem168 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem170 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem171 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem172 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem173 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem176 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem177 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem178 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem179 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem180 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem181 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem182 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem183 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem184 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem185 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextTwistToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem186 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem187 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem188 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem193 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem194 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem195 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem196 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem197 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem198 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem199 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpiralTikTakToeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem201 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem202 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WordToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExplorerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CretivityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendingMachineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem203 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem204 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem205 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip5 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem74 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem106 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem107 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem108 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem109 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem110 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem111 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem112 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem113 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem114 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem115 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem116 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem117 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem118 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem119 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem120 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem121 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem122 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem123 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem124 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem125 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyCanvasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem126 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem127 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem128 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem129 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem130 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem131 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem132 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem133 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem134 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem135 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem136 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem137 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem138 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem140 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem141 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem142 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem143 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem144 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem145 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem146 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem148 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem149 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextTwistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mDictionary = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageTranslateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LengthConversionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TemperatureConversionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorldClockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalendarToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mAddressBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.mBirthdayList = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediaManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ASCIITableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HardwareInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WallPaperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmptyRecycleBinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem158 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem159 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem163 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem150 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem151 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem152 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.MenuStrip7 = New System.Windows.Forms.MenuStrip()
        Me.RegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip6.SuspendLayout()
        Me.MenuStrip5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.MenuStrip7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(8, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(964, 450)
        Me.TabControl1.TabIndex = 23
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox6)
        Me.TabPage1.Controls.Add(Me.PictureBox5)
        Me.TabPage1.Controls.Add(Me.PictureBox4)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.MenuStrip1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(956, 419)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Nursery"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(439, 164)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(167, 208)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 6
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(764, 303)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(135, 110)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 5
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(36, 246)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(75, 94)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(738, 36)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(215, 235)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(366, 51)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(57, 72)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(36, 51)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(78, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlphabetsToolStripMenuItem, Me.NumbersToolStripMenuItem, Me.SpellingToolStripMenuItem, Me.ColorsToolStripMenuItem, Me.AnalyticalToolStripMenuItem, Me.MyWorldToolStripMenuItem, Me.SettingToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(950, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AlphabetsToolStripMenuItem
        '
        Me.AlphabetsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LearnAlpahbetsToolStripMenuItem, Me.CatchAlphabetsToolStripMenuItem, Me.ColoredAlphabetsToolStripMenuItem, Me.IdentifyAlphabetsToolStripMenuItem})
        Me.AlphabetsToolStripMenuItem.Name = "AlphabetsToolStripMenuItem"
        Me.AlphabetsToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.AlphabetsToolStripMenuItem.Text = "Alphabets"
        '
        'LearnAlpahbetsToolStripMenuItem
        '
        Me.LearnAlpahbetsToolStripMenuItem.Name = "LearnAlpahbetsToolStripMenuItem"
        Me.LearnAlpahbetsToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.LearnAlpahbetsToolStripMenuItem.Text = "Learn Alpahbets"
        '
        'CatchAlphabetsToolStripMenuItem
        '
        Me.CatchAlphabetsToolStripMenuItem.Name = "CatchAlphabetsToolStripMenuItem"
        Me.CatchAlphabetsToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.CatchAlphabetsToolStripMenuItem.Text = "Catch Alphabets"
        '
        'ColoredAlphabetsToolStripMenuItem
        '
        Me.ColoredAlphabetsToolStripMenuItem.Name = "ColoredAlphabetsToolStripMenuItem"
        Me.ColoredAlphabetsToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ColoredAlphabetsToolStripMenuItem.Text = "Colored Alphabets"
        '
        'IdentifyAlphabetsToolStripMenuItem
        '
        Me.IdentifyAlphabetsToolStripMenuItem.Name = "IdentifyAlphabetsToolStripMenuItem"
        Me.IdentifyAlphabetsToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.IdentifyAlphabetsToolStripMenuItem.Text = "Identify Alphabets"
        '
        'NumbersToolStripMenuItem
        '
        Me.NumbersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyFirstNumbersToolStripMenuItem, Me.CatchNumbersToolStripMenuItem, Me.IdentifyNumbersToolStripMenuItem, Me.CountingToolStripMenuItem})
        Me.NumbersToolStripMenuItem.Name = "NumbersToolStripMenuItem"
        Me.NumbersToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.NumbersToolStripMenuItem.Text = "Numbers"
        '
        'MyFirstNumbersToolStripMenuItem
        '
        Me.MyFirstNumbersToolStripMenuItem.Name = "MyFirstNumbersToolStripMenuItem"
        Me.MyFirstNumbersToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.MyFirstNumbersToolStripMenuItem.Text = "My First Numbers"
        '
        'CatchNumbersToolStripMenuItem
        '
        Me.CatchNumbersToolStripMenuItem.Name = "CatchNumbersToolStripMenuItem"
        Me.CatchNumbersToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CatchNumbersToolStripMenuItem.Text = "Catch Numbers"
        '
        'IdentifyNumbersToolStripMenuItem
        '
        Me.IdentifyNumbersToolStripMenuItem.Name = "IdentifyNumbersToolStripMenuItem"
        Me.IdentifyNumbersToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.IdentifyNumbersToolStripMenuItem.Text = "Identify Numbers"
        '
        'CountingToolStripMenuItem
        '
        Me.CountingToolStripMenuItem.Name = "CountingToolStripMenuItem"
        Me.CountingToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CountingToolStripMenuItem.Text = "Counting"
        '
        'SpellingToolStripMenuItem
        '
        Me.SpellingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LearnWordsToolStripMenuItem})
        Me.SpellingToolStripMenuItem.Name = "SpellingToolStripMenuItem"
        Me.SpellingToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SpellingToolStripMenuItem.Text = "Spelling"
        '
        'LearnWordsToolStripMenuItem
        '
        Me.LearnWordsToolStripMenuItem.Name = "LearnWordsToolStripMenuItem"
        Me.LearnWordsToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.LearnWordsToolStripMenuItem.Text = "Learn Words"
        '
        'ColorsToolStripMenuItem
        '
        Me.ColorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WhiteBoardToolStripMenuItem, Me.ColorBitesToolStripMenuItem, Me.ColorBookToolStripMenuItem, Me.PaintBookToolStripMenuItem})
        Me.ColorsToolStripMenuItem.Name = "ColorsToolStripMenuItem"
        Me.ColorsToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.ColorsToolStripMenuItem.Text = "Colors"
        '
        'WhiteBoardToolStripMenuItem
        '
        Me.WhiteBoardToolStripMenuItem.Name = "WhiteBoardToolStripMenuItem"
        Me.WhiteBoardToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.WhiteBoardToolStripMenuItem.Text = "White Board"
        '
        'ColorBitesToolStripMenuItem
        '
        Me.ColorBitesToolStripMenuItem.Name = "ColorBitesToolStripMenuItem"
        Me.ColorBitesToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ColorBitesToolStripMenuItem.Text = "Color Bites"
        '
        'ColorBookToolStripMenuItem
        '
        Me.ColorBookToolStripMenuItem.Name = "ColorBookToolStripMenuItem"
        Me.ColorBookToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ColorBookToolStripMenuItem.Text = "Color Book"
        '
        'PaintBookToolStripMenuItem
        '
        Me.PaintBookToolStripMenuItem.Name = "PaintBookToolStripMenuItem"
        Me.PaintBookToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.PaintBookToolStripMenuItem.Text = "Paint Book"
        '
        'AnalyticalToolStripMenuItem
        '
        Me.AnalyticalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MemoryTestToolStripMenuItem})
        Me.AnalyticalToolStripMenuItem.Name = "AnalyticalToolStripMenuItem"
        Me.AnalyticalToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.AnalyticalToolStripMenuItem.Text = "Analytical"
        '
        'MemoryTestToolStripMenuItem
        '
        Me.MemoryTestToolStripMenuItem.Name = "MemoryTestToolStripMenuItem"
        Me.MemoryTestToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.MemoryTestToolStripMenuItem.Text = "Memory Test"
        '
        'MyWorldToolStripMenuItem
        '
        Me.MyWorldToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyVideoToolStripMenuItem, Me.MyAudioToolStripMenuItem, Me.WorldAroundToolStripMenuItem, Me.NurseryRhymesToolStripMenuItem, Me.NaturalSoundsToolStripMenuItem})
        Me.MyWorldToolStripMenuItem.Name = "MyWorldToolStripMenuItem"
        Me.MyWorldToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.MyWorldToolStripMenuItem.Text = "My World"
        '
        'MyVideoToolStripMenuItem
        '
        Me.MyVideoToolStripMenuItem.Name = "MyVideoToolStripMenuItem"
        Me.MyVideoToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.MyVideoToolStripMenuItem.Text = "My Video"
        '
        'MyAudioToolStripMenuItem
        '
        Me.MyAudioToolStripMenuItem.Name = "MyAudioToolStripMenuItem"
        Me.MyAudioToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.MyAudioToolStripMenuItem.Text = "My Audio"
        '
        'WorldAroundToolStripMenuItem
        '
        Me.WorldAroundToolStripMenuItem.Name = "WorldAroundToolStripMenuItem"
        Me.WorldAroundToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.WorldAroundToolStripMenuItem.Text = "World Around"
        '
        'NurseryRhymesToolStripMenuItem
        '
        Me.NurseryRhymesToolStripMenuItem.Name = "NurseryRhymesToolStripMenuItem"
        Me.NurseryRhymesToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.NurseryRhymesToolStripMenuItem.Text = "Nursery Rhymes"
        '
        'NaturalSoundsToolStripMenuItem
        '
        Me.NaturalSoundsToolStripMenuItem.Name = "NaturalSoundsToolStripMenuItem"
        Me.NaturalSoundsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.NaturalSoundsToolStripMenuItem.Text = "Natural Sounds"
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAgentsToolStripMenuItem, Me.AddCursorsToolStripMenuItem})
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.SettingToolStripMenuItem.Text = "Setting"
        '
        'AddAgentsToolStripMenuItem
        '
        Me.AddAgentsToolStripMenuItem.Name = "AddAgentsToolStripMenuItem"
        Me.AddAgentsToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.AddAgentsToolStripMenuItem.Text = "Add Agents"
        '
        'AddCursorsToolStripMenuItem
        '
        Me.AddCursorsToolStripMenuItem.Name = "AddCursorsToolStripMenuItem"
        Me.AddCursorsToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.AddCursorsToolStripMenuItem.Text = "Add Cursors"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PictureBox7)
        Me.TabPage2.Controls.Add(Me.PictureBox8)
        Me.TabPage2.Controls.Add(Me.PictureBox9)
        Me.TabPage2.Controls.Add(Me.PictureBox10)
        Me.TabPage2.Controls.Add(Me.PictureBox11)
        Me.TabPage2.Controls.Add(Me.PictureBox12)
        Me.TabPage2.Controls.Add(Me.MenuStrip2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(956, 419)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Lower KG"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(423, 152)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(167, 208)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 12
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(748, 291)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(135, 110)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 11
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(20, 234)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(75, 94)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 10
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(722, 36)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(215, 235)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 9
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(350, 39)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(57, 72)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 8
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(20, 39)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(78, 90)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 7
        Me.PictureBox12.TabStop = False
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem6, Me.MathsToolStripMenuItem, Me.ToolStripMenuItem11, Me.ToolStripMenuItem13, Me.ToolStripMenuItem18, Me.ToolStripMenuItem20, Me.ToolStripMenuItem26})
        Me.MenuStrip2.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(950, 24)
        Me.MenuStrip2.TabIndex = 1
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.MissingLettersToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(72, 20)
        Me.ToolStripMenuItem1.Text = "Alphabets"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem2.Text = "Learn Alpahbets"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem3.Text = "Catch Alphabets"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem4.Text = "Colored Alphabets"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem5.Text = "Identify Alphabets"
        '
        'MissingLettersToolStripMenuItem
        '
        Me.MissingLettersToolStripMenuItem.Name = "MissingLettersToolStripMenuItem"
        Me.MissingLettersToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.MissingLettersToolStripMenuItem.Text = "Missing Letters"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.MissingNumbersToolStripMenuItem, Me.SpellNumbersToolStripMenuItem})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(68, 20)
        Me.ToolStripMenuItem6.Text = "Numbers"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem7.Text = "My First Numbers"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem8.Text = "Catch Numbers"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem9.Text = "Identify Numbers"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem10.Text = "Counting"
        '
        'MissingNumbersToolStripMenuItem
        '
        Me.MissingNumbersToolStripMenuItem.Name = "MissingNumbersToolStripMenuItem"
        Me.MissingNumbersToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.MissingNumbersToolStripMenuItem.Text = "Missing Numbers"
        '
        'SpellNumbersToolStripMenuItem
        '
        Me.SpellNumbersToolStripMenuItem.Name = "SpellNumbersToolStripMenuItem"
        Me.SpellNumbersToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SpellNumbersToolStripMenuItem.Text = "Spell Numbers"
        '
        'MathsToolStripMenuItem
        '
        Me.MathsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdditionsToolStripMenuItem, Me.SubstractionsToolStripMenuItem})
        Me.MathsToolStripMenuItem.Name = "MathsToolStripMenuItem"
        Me.MathsToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.MathsToolStripMenuItem.Text = "Maths"
        '
        'AdditionsToolStripMenuItem
        '
        Me.AdditionsToolStripMenuItem.Name = "AdditionsToolStripMenuItem"
        Me.AdditionsToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.AdditionsToolStripMenuItem.Text = "Additions"
        '
        'SubstractionsToolStripMenuItem
        '
        Me.SubstractionsToolStripMenuItem.Name = "SubstractionsToolStripMenuItem"
        Me.SubstractionsToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.SubstractionsToolStripMenuItem.Text = "Substractions"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.SpellWordsToolStripMenuItem})
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem11.Text = "Spelling"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem12.Text = "Learn Words"
        '
        'SpellWordsToolStripMenuItem
        '
        Me.SpellWordsToolStripMenuItem.Name = "SpellWordsToolStripMenuItem"
        Me.SpellWordsToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.SpellWordsToolStripMenuItem.Text = "Spell Words"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17})
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(53, 20)
        Me.ToolStripMenuItem13.Text = "Colors"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem14.Text = "White Board"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem15.Text = "Color Bites"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem16.Text = "Color Book"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem17.Text = "Paint Book"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem19, Me.PuzzlesToolStripMenuItem, Me.AnimalMatchToolStripMenuItem})
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem18.Text = "Analytical"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem19.Text = "Memory Test"
        '
        'PuzzlesToolStripMenuItem
        '
        Me.PuzzlesToolStripMenuItem.Name = "PuzzlesToolStripMenuItem"
        Me.PuzzlesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PuzzlesToolStripMenuItem.Text = "Puzzles"
        '
        'AnimalMatchToolStripMenuItem
        '
        Me.AnimalMatchToolStripMenuItem.Name = "AnimalMatchToolStripMenuItem"
        Me.AnimalMatchToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AnimalMatchToolStripMenuItem.Text = "Animal Match"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25})
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem20.Text = "My World"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem21.Text = "My Video"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem22.Text = "My Audio"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem23.Text = "World Around"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem24.Text = "Nursery Rhymes"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem25.Text = "Natural Sounds"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem27, Me.ToolStripMenuItem28})
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(56, 20)
        Me.ToolStripMenuItem26.Text = "Setting"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem27.Text = "Add Agents"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem28.Text = "Add Cursors"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox13)
        Me.TabPage3.Controls.Add(Me.PictureBox14)
        Me.TabPage3.Controls.Add(Me.PictureBox15)
        Me.TabPage3.Controls.Add(Me.PictureBox16)
        Me.TabPage3.Controls.Add(Me.PictureBox17)
        Me.TabPage3.Controls.Add(Me.PictureBox18)
        Me.TabPage3.Controls.Add(Me.MenuStrip3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(956, 419)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Upper KG"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(423, 152)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(167, 208)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 12
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(748, 291)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(135, 110)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 11
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(20, 234)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(75, 94)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 10
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(722, 33)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(215, 235)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox16.TabIndex = 9
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(350, 39)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(57, 72)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 8
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(20, 39)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(78, 90)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox18.TabIndex = 7
        Me.PictureBox18.TabStop = False
        '
        'MenuStrip3
        '
        Me.MenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem29, Me.ToolStripMenuItem35, Me.ToolStripMenuItem42, Me.ToolStripMenuItem45, Me.ToolStripMenuItem48, Me.TimeToolStripMenuItem1, Me.ToolStripMenuItem53, Me.ToolStripMenuItem56, Me.ToolStripMenuItem63})
        Me.MenuStrip3.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip3.Name = "MenuStrip3"
        Me.MenuStrip3.Size = New System.Drawing.Size(956, 24)
        Me.MenuStrip3.TabIndex = 2
        Me.MenuStrip3.Text = "MenuStrip3"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34})
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(72, 20)
        Me.ToolStripMenuItem29.Text = "Alphabets"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem30.Text = "Learn Alpahbets"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem31.Text = "Catch Alphabets"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem32.Text = "Colored Alphabets"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem33.Text = "Identify Alphabets"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem34.Text = "Missing Letters"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem36, Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripMenuItem39, Me.ToolStripMenuItem40, Me.ToolStripMenuItem41})
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(68, 20)
        Me.ToolStripMenuItem35.Text = "Numbers"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem36.Text = "My First Numbers"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem37.Text = "Catch Numbers"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem38.Text = "Identify Numbers"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem39.Text = "Counting"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem40.Text = "Missing Numbers"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem41.Text = "Spell Numbers"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.MathMultiplicationToolStripMenuItem, Me.MathTablesToolStripMenuItem})
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(52, 20)
        Me.ToolStripMenuItem42.Text = "Maths"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem43.Text = "Additions"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem44.Text = "Substractions"
        '
        'MathMultiplicationToolStripMenuItem
        '
        Me.MathMultiplicationToolStripMenuItem.Name = "MathMultiplicationToolStripMenuItem"
        Me.MathMultiplicationToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.MathMultiplicationToolStripMenuItem.Text = "Math Multiplication"
        '
        'MathTablesToolStripMenuItem
        '
        Me.MathTablesToolStripMenuItem.Name = "MathTablesToolStripMenuItem"
        Me.MathTablesToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.MathTablesToolStripMenuItem.Text = "Math Tables"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem46, Me.ToolStripMenuItem47})
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem45.Text = "Spelling"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem46.Text = "Learn Words"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem47.Text = "Spell Words"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem49, Me.ToolStripMenuItem50, Me.ToolStripMenuItem51, Me.ToolStripMenuItem52, Me.DrawingPaperToolStripMenuItem})
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(53, 20)
        Me.ToolStripMenuItem48.Text = "Colors"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem49.Text = "White Board"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem50.Text = "Color Bites"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem51.Text = "Color Book"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem52.Text = "Paint Book"
        '
        'DrawingPaperToolStripMenuItem
        '
        Me.DrawingPaperToolStripMenuItem.Name = "DrawingPaperToolStripMenuItem"
        Me.DrawingPaperToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.DrawingPaperToolStripMenuItem.Text = "Drawing Paper"
        '
        'TimeToolStripMenuItem1
        '
        Me.TimeToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClockToolStripMenuItem1, Me.CalendarToolStripMenuItem1})
        Me.TimeToolStripMenuItem1.Name = "TimeToolStripMenuItem1"
        Me.TimeToolStripMenuItem1.Size = New System.Drawing.Size(46, 20)
        Me.TimeToolStripMenuItem1.Text = "Time"
        '
        'ClockToolStripMenuItem1
        '
        Me.ClockToolStripMenuItem1.Name = "ClockToolStripMenuItem1"
        Me.ClockToolStripMenuItem1.Size = New System.Drawing.Size(121, 22)
        Me.ClockToolStripMenuItem1.Text = "Clock"
        '
        'CalendarToolStripMenuItem1
        '
        Me.CalendarToolStripMenuItem1.Name = "CalendarToolStripMenuItem1"
        Me.CalendarToolStripMenuItem1.Size = New System.Drawing.Size(121, 22)
        Me.CalendarToolStripMenuItem1.Text = "Calendar"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem54, Me.ToolStripMenuItem55, Me.AnimalMatchToolStripMenuItem1})
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem53.Text = "Analytical"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem54.Text = "Memory Test"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem55.Text = "Puzzles"
        '
        'AnimalMatchToolStripMenuItem1
        '
        Me.AnimalMatchToolStripMenuItem1.Name = "AnimalMatchToolStripMenuItem1"
        Me.AnimalMatchToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AnimalMatchToolStripMenuItem1.Text = "Animal Match"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem57, Me.ToolStripMenuItem58, Me.ToolStripMenuItem59, Me.ToolStripMenuItem60, Me.ToolStripMenuItem61})
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem56.Text = "My World"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem57.Text = "My Video"
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem58.Text = "My Audio"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem59.Text = "World Around"
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem60.Text = "Nursery Rhymes"
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem61.Text = "Natural Sounds"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem64, Me.ToolStripMenuItem65})
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(56, 20)
        Me.ToolStripMenuItem63.Text = "Setting"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem64.Text = "Add Agents"
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem65.Text = "Add Cursors"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PictureBox19)
        Me.TabPage4.Controls.Add(Me.PictureBox20)
        Me.TabPage4.Controls.Add(Me.PictureBox21)
        Me.TabPage4.Controls.Add(Me.PictureBox22)
        Me.TabPage4.Controls.Add(Me.PictureBox23)
        Me.TabPage4.Controls.Add(Me.PictureBox24)
        Me.TabPage4.Controls.Add(Me.MenuStrip4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(956, 419)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Std I"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(423, 152)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(167, 208)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox19.TabIndex = 12
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(748, 291)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(135, 110)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox20.TabIndex = 11
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(20, 234)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(75, 94)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox21.TabIndex = 10
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(722, 18)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(215, 235)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox22.TabIndex = 9
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(350, 39)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(57, 72)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox23.TabIndex = 8
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(20, 39)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(78, 90)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox24.TabIndex = 7
        Me.PictureBox24.TabStop = False
        '
        'MenuStrip4
        '
        Me.MenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem66, Me.ToolStripMenuItem72, Me.ToolStripMenuItem79, Me.ToolStripMenuItem84, Me.VocuToolStripMenuItem, Me.ToolStripMenuItem87, Me.TimeToolStripMenuItem, Me.ToolStripMenuItem93, Me.ToolStripMenuItem96, Me.GamesToolStripMenuItem, Me.ComputersToolStripMenuItem, Me.GreenKidsToolStripMenuItem, Me.ToolStripMenuItem103})
        Me.MenuStrip4.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip4.Name = "MenuStrip4"
        Me.MenuStrip4.Size = New System.Drawing.Size(956, 24)
        Me.MenuStrip4.TabIndex = 3
        Me.MenuStrip4.Text = "MenuStrip4"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem70, Me.ToolStripMenuItem71})
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(72, 20)
        Me.ToolStripMenuItem66.Text = "Alphabets"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem70.Text = "Identify Alphabets"
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem71.Text = "Missing Letters"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem76, Me.ToolStripMenuItem77, Me.ToolStripMenuItem78, Me.RomanNumbersToolStripMenuItem, Me.NumberToWordsToolStripMenuItem})
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(68, 20)
        Me.ToolStripMenuItem72.Text = "Numbers"
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem76.Text = "Counting"
        '
        'ToolStripMenuItem77
        '
        Me.ToolStripMenuItem77.Name = "ToolStripMenuItem77"
        Me.ToolStripMenuItem77.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem77.Text = "Missing Numbers"
        '
        'ToolStripMenuItem78
        '
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem78.Text = "Spell Numbers"
        '
        'RomanNumbersToolStripMenuItem
        '
        Me.RomanNumbersToolStripMenuItem.Name = "RomanNumbersToolStripMenuItem"
        Me.RomanNumbersToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RomanNumbersToolStripMenuItem.Text = "Roman Numbers"
        '
        'NumberToWordsToolStripMenuItem
        '
        Me.NumberToWordsToolStripMenuItem.Name = "NumberToWordsToolStripMenuItem"
        Me.NumberToWordsToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.NumberToWordsToolStripMenuItem.Text = "Number to words"
        '
        'ToolStripMenuItem79
        '
        Me.ToolStripMenuItem79.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem80, Me.ToolStripMenuItem81, Me.ToolStripMenuItem82, Me.ToolStripMenuItem83, Me.CalculateAgeToolStripMenuItem})
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Size = New System.Drawing.Size(52, 20)
        Me.ToolStripMenuItem79.Text = "Maths"
        '
        'ToolStripMenuItem80
        '
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem80.Text = "Additions"
        '
        'ToolStripMenuItem81
        '
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem81.Text = "Substractions"
        '
        'ToolStripMenuItem82
        '
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem82.Text = "Math Multiplication"
        '
        'ToolStripMenuItem83
        '
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem83.Text = "Math Tables"
        '
        'CalculateAgeToolStripMenuItem
        '
        Me.CalculateAgeToolStripMenuItem.Name = "CalculateAgeToolStripMenuItem"
        Me.CalculateAgeToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.CalculateAgeToolStripMenuItem.Text = "Calculate Age"
        '
        'ToolStripMenuItem84
        '
        Me.ToolStripMenuItem84.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem85, Me.ToolStripMenuItem86})
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem84.Text = "Spelling"
        '
        'ToolStripMenuItem85
        '
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem85.Text = "Learn Words"
        '
        'ToolStripMenuItem86
        '
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem86.Text = "Spell Words"
        '
        'VocuToolStripMenuItem
        '
        Me.VocuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisualDictionaryToolStripMenuItem})
        Me.VocuToolStripMenuItem.Name = "VocuToolStripMenuItem"
        Me.VocuToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.VocuToolStripMenuItem.Text = "Vocubulary"
        '
        'VisualDictionaryToolStripMenuItem
        '
        Me.VisualDictionaryToolStripMenuItem.Name = "VisualDictionaryToolStripMenuItem"
        Me.VisualDictionaryToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.VisualDictionaryToolStripMenuItem.Text = "Visual Dictionary"
        '
        'ToolStripMenuItem87
        '
        Me.ToolStripMenuItem87.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem88, Me.ToolStripMenuItem89, Me.ToolStripMenuItem90, Me.ToolStripMenuItem91, Me.ToolStripMenuItem92})
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(53, 20)
        Me.ToolStripMenuItem87.Text = "Colors"
        '
        'ToolStripMenuItem88
        '
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem88.Text = "White Board"
        '
        'ToolStripMenuItem89
        '
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem89.Text = "Color Bites"
        '
        'ToolStripMenuItem90
        '
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem90.Text = "Color Book"
        '
        'ToolStripMenuItem91
        '
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem91.Text = "Paint Book"
        '
        'ToolStripMenuItem92
        '
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem92.Text = "Drawing Paper"
        '
        'TimeToolStripMenuItem
        '
        Me.TimeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClockToolStripMenuItem, Me.CalendarToolStripMenuItem})
        Me.TimeToolStripMenuItem.Name = "TimeToolStripMenuItem"
        Me.TimeToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.TimeToolStripMenuItem.Text = "Time"
        '
        'ClockToolStripMenuItem
        '
        Me.ClockToolStripMenuItem.Name = "ClockToolStripMenuItem"
        Me.ClockToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.ClockToolStripMenuItem.Text = "Clock"
        '
        'CalendarToolStripMenuItem
        '
        Me.CalendarToolStripMenuItem.Name = "CalendarToolStripMenuItem"
        Me.CalendarToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.CalendarToolStripMenuItem.Text = "Calendar"
        '
        'ToolStripMenuItem93
        '
        Me.ToolStripMenuItem93.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem94, Me.ToolStripMenuItem95, Me.ScrambleNumbersToolStripMenuItem})
        Me.ToolStripMenuItem93.Name = "ToolStripMenuItem93"
        Me.ToolStripMenuItem93.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem93.Text = "Analytical"
        '
        'ToolStripMenuItem94
        '
        Me.ToolStripMenuItem94.Name = "ToolStripMenuItem94"
        Me.ToolStripMenuItem94.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem94.Text = "Memory Test"
        '
        'ToolStripMenuItem95
        '
        Me.ToolStripMenuItem95.Name = "ToolStripMenuItem95"
        Me.ToolStripMenuItem95.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem95.Text = "Puzzles"
        '
        'ScrambleNumbersToolStripMenuItem
        '
        Me.ScrambleNumbersToolStripMenuItem.Name = "ScrambleNumbersToolStripMenuItem"
        Me.ScrambleNumbersToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ScrambleNumbersToolStripMenuItem.Text = "Scramble Numbers"
        '
        'ToolStripMenuItem96
        '
        Me.ToolStripMenuItem96.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem97, Me.ToolStripMenuItem98, Me.ToolStripMenuItem99, Me.ToolStripMenuItem100, Me.ToolStripMenuItem101, Me.PhotoAlbumsToolStripMenuItem, Me.MyAddressBookToolStripMenuItem, Me.MyBirthdayListToolStripMenuItem})
        Me.ToolStripMenuItem96.Name = "ToolStripMenuItem96"
        Me.ToolStripMenuItem96.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem96.Text = "My World"
        '
        'ToolStripMenuItem97
        '
        Me.ToolStripMenuItem97.Name = "ToolStripMenuItem97"
        Me.ToolStripMenuItem97.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem97.Text = "My Video"
        '
        'ToolStripMenuItem98
        '
        Me.ToolStripMenuItem98.Name = "ToolStripMenuItem98"
        Me.ToolStripMenuItem98.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem98.Text = "My Audio"
        '
        'ToolStripMenuItem99
        '
        Me.ToolStripMenuItem99.Name = "ToolStripMenuItem99"
        Me.ToolStripMenuItem99.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem99.Text = "World Around"
        '
        'ToolStripMenuItem100
        '
        Me.ToolStripMenuItem100.Name = "ToolStripMenuItem100"
        Me.ToolStripMenuItem100.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem100.Text = "Nursery Rhymes"
        '
        'ToolStripMenuItem101
        '
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem101.Text = "Natural Sounds"
        '
        'PhotoAlbumsToolStripMenuItem
        '
        Me.PhotoAlbumsToolStripMenuItem.Name = "PhotoAlbumsToolStripMenuItem"
        Me.PhotoAlbumsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.PhotoAlbumsToolStripMenuItem.Text = "Photo Albums"
        '
        'MyAddressBookToolStripMenuItem
        '
        Me.MyAddressBookToolStripMenuItem.Name = "MyAddressBookToolStripMenuItem"
        Me.MyAddressBookToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.MyAddressBookToolStripMenuItem.Text = "My Address Book"
        '
        'MyBirthdayListToolStripMenuItem
        '
        Me.MyBirthdayListToolStripMenuItem.Name = "MyBirthdayListToolStripMenuItem"
        Me.MyBirthdayListToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.MyBirthdayListToolStripMenuItem.Text = "My Birthday List"
        '
        'GamesToolStripMenuItem
        '
        Me.GamesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TicTakToeToolStripMenuItem, Me.SnakeToolStripMenuItem, Me.MovingToolStripMenuItem})
        Me.GamesToolStripMenuItem.Name = "GamesToolStripMenuItem"
        Me.GamesToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.GamesToolStripMenuItem.Text = "Games"
        '
        'TicTakToeToolStripMenuItem
        '
        Me.TicTakToeToolStripMenuItem.Name = "TicTakToeToolStripMenuItem"
        Me.TicTakToeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TicTakToeToolStripMenuItem.Text = "Tic Tak Toe"
        '
        'SnakeToolStripMenuItem
        '
        Me.SnakeToolStripMenuItem.Name = "SnakeToolStripMenuItem"
        Me.SnakeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SnakeToolStripMenuItem.Text = "Snake"
        '
        'MovingToolStripMenuItem
        '
        Me.MovingToolStripMenuItem.Name = "MovingToolStripMenuItem"
        Me.MovingToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MovingToolStripMenuItem.Text = "Moving Blocks"
        '
        'ComputersToolStripMenuItem
        '
        Me.ComputersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InternetToolStripMenuItem})
        Me.ComputersToolStripMenuItem.Name = "ComputersToolStripMenuItem"
        Me.ComputersToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.ComputersToolStripMenuItem.Text = "Computers"
        '
        'InternetToolStripMenuItem
        '
        Me.InternetToolStripMenuItem.Name = "InternetToolStripMenuItem"
        Me.InternetToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.InternetToolStripMenuItem.Text = "Internet"
        '
        'GreenKidsToolStripMenuItem
        '
        Me.GreenKidsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SavingWaterToolStripMenuItem, Me.EnergySourcesToolStripMenuItem})
        Me.GreenKidsToolStripMenuItem.Name = "GreenKidsToolStripMenuItem"
        Me.GreenKidsToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.GreenKidsToolStripMenuItem.Text = "Green Kids"
        '
        'SavingWaterToolStripMenuItem
        '
        Me.SavingWaterToolStripMenuItem.Name = "SavingWaterToolStripMenuItem"
        Me.SavingWaterToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.SavingWaterToolStripMenuItem.Text = "Saving water"
        '
        'EnergySourcesToolStripMenuItem
        '
        Me.EnergySourcesToolStripMenuItem.Name = "EnergySourcesToolStripMenuItem"
        Me.EnergySourcesToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.EnergySourcesToolStripMenuItem.Text = "Energy Sources"
        '
        'ToolStripMenuItem103
        '
        Me.ToolStripMenuItem103.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem104, Me.ToolStripMenuItem105})
        Me.ToolStripMenuItem103.Name = "ToolStripMenuItem103"
        Me.ToolStripMenuItem103.Size = New System.Drawing.Size(56, 20)
        Me.ToolStripMenuItem103.Text = "Setting"
        '
        'ToolStripMenuItem104
        '
        Me.ToolStripMenuItem104.Name = "ToolStripMenuItem104"
        Me.ToolStripMenuItem104.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem104.Text = "Add Agents"
        '
        'ToolStripMenuItem105
        '
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem105.Text = "Add Cursors"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PictureBox25)
        Me.TabPage5.Controls.Add(Me.PictureBox26)
        Me.TabPage5.Controls.Add(Me.PictureBox27)
        Me.TabPage5.Controls.Add(Me.PictureBox28)
        Me.TabPage5.Controls.Add(Me.PictureBox29)
        Me.TabPage5.Controls.Add(Me.PictureBox30)
        Me.TabPage5.Controls.Add(Me.MenuStrip6)
        Me.TabPage5.Controls.Add(Me.MenuStrip5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(956, 419)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Std II"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(423, 152)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(167, 208)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox25.TabIndex = 12
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(748, 291)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(135, 110)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox26.TabIndex = 11
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(20, 234)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(75, 94)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox27.TabIndex = 10
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(722, 30)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(215, 235)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox28.TabIndex = 9
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(350, 39)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(57, 72)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox29.TabIndex = 8
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(20, 39)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(78, 90)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox30.TabIndex = 7
        Me.PictureBox30.TabStop = False
        '
        'MenuStrip6
        '
        Me.MenuStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem156, Me.ToolStripMenuItem162, Me.ToolStripMenuItem168, Me.ToolStripMenuItem171, Me.ToolStripMenuItem173, Me.ToolStripMenuItem179, Me.ToolStripMenuItem182, Me.ToolStripMenuItem186, Me.ToolStripMenuItem196, Me.ToolStripMenuItem201, Me.CretivityToolStripMenuItem, Me.ToolStripMenuItem203})
        Me.MenuStrip6.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip6.Name = "MenuStrip6"
        Me.MenuStrip6.Size = New System.Drawing.Size(956, 24)
        Me.MenuStrip6.TabIndex = 5
        Me.MenuStrip6.Text = "MenuStrip6"
        Me.MenuStrip6.Visible = False
        '
        'ToolStripMenuItem156
        '
        Me.ToolStripMenuItem156.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem160, Me.ToolStripMenuItem161})
        Me.ToolStripMenuItem156.Name = "ToolStripMenuItem156"
        Me.ToolStripMenuItem156.Size = New System.Drawing.Size(68, 20)
        Me.ToolStripMenuItem156.Text = "Numbers"
        '
        'ToolStripMenuItem160
        '
        Me.ToolStripMenuItem160.Name = "ToolStripMenuItem160"
        Me.ToolStripMenuItem160.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem160.Text = "Roman Numbers"
        '
        'ToolStripMenuItem161
        '
        Me.ToolStripMenuItem161.Name = "ToolStripMenuItem161"
        Me.ToolStripMenuItem161.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem161.Text = "Number to words"
        '
        'ToolStripMenuItem162
        '
        Me.ToolStripMenuItem162.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem165, Me.ToolStripMenuItem166, Me.ToolStripMenuItem167})
        Me.ToolStripMenuItem162.Name = "ToolStripMenuItem162"
        Me.ToolStripMenuItem162.Size = New System.Drawing.Size(52, 20)
        Me.ToolStripMenuItem162.Text = "Maths"
        '
        'ToolStripMenuItem165
        '
        Me.ToolStripMenuItem165.Name = "ToolStripMenuItem165"
        Me.ToolStripMenuItem165.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem165.Text = "Math Multiplication"
        '
        'ToolStripMenuItem166
        '
        Me.ToolStripMenuItem166.Name = "ToolStripMenuItem166"
        Me.ToolStripMenuItem166.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem166.Text = "Math Tables"
        '
        'ToolStripMenuItem167
        '
        Me.ToolStripMenuItem167.Name = "ToolStripMenuItem167"
        Me.ToolStripMenuItem167.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem167.Text = "Calculate Age"
        '
        'ToolStripMenuItem168
        '
        Me.ToolStripMenuItem168.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem170})
        Me.ToolStripMenuItem168.Name = "ToolStripMenuItem168"
        Me.ToolStripMenuItem168.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem168.Text = "Spelling"
        '
        'ToolStripMenuItem170
        '
        Me.ToolStripMenuItem170.Name = "ToolStripMenuItem170"
        Me.ToolStripMenuItem170.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem170.Text = "Spell Words"
        '
        'ToolStripMenuItem171
        '
        Me.ToolStripMenuItem171.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem172})
        Me.ToolStripMenuItem171.Name = "ToolStripMenuItem171"
        Me.ToolStripMenuItem171.Size = New System.Drawing.Size(79, 20)
        Me.ToolStripMenuItem171.Text = "Vocubulary"
        '
        'ToolStripMenuItem172
        '
        Me.ToolStripMenuItem172.Name = "ToolStripMenuItem172"
        Me.ToolStripMenuItem172.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem172.Text = "Visual Dictionary"
        '
        'ToolStripMenuItem173
        '
        Me.ToolStripMenuItem173.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem176, Me.ToolStripMenuItem177, Me.ToolStripMenuItem178})
        Me.ToolStripMenuItem173.Name = "ToolStripMenuItem173"
        Me.ToolStripMenuItem173.Size = New System.Drawing.Size(53, 20)
        Me.ToolStripMenuItem173.Text = "Colors"
        '
        'ToolStripMenuItem176
        '
        Me.ToolStripMenuItem176.Name = "ToolStripMenuItem176"
        Me.ToolStripMenuItem176.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem176.Text = "Color Book"
        '
        'ToolStripMenuItem177
        '
        Me.ToolStripMenuItem177.Name = "ToolStripMenuItem177"
        Me.ToolStripMenuItem177.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem177.Text = "Paint Book"
        '
        'ToolStripMenuItem178
        '
        Me.ToolStripMenuItem178.Name = "ToolStripMenuItem178"
        Me.ToolStripMenuItem178.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem178.Text = "Drawing Paper"
        '
        'ToolStripMenuItem179
        '
        Me.ToolStripMenuItem179.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem180, Me.ToolStripMenuItem181})
        Me.ToolStripMenuItem179.Name = "ToolStripMenuItem179"
        Me.ToolStripMenuItem179.Size = New System.Drawing.Size(46, 20)
        Me.ToolStripMenuItem179.Text = "Time"
        '
        'ToolStripMenuItem180
        '
        Me.ToolStripMenuItem180.Name = "ToolStripMenuItem180"
        Me.ToolStripMenuItem180.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem180.Text = "Clock"
        '
        'ToolStripMenuItem181
        '
        Me.ToolStripMenuItem181.Name = "ToolStripMenuItem181"
        Me.ToolStripMenuItem181.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem181.Text = "Calendar"
        '
        'ToolStripMenuItem182
        '
        Me.ToolStripMenuItem182.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem183, Me.ToolStripMenuItem184, Me.ToolStripMenuItem185, Me.TextTwistToolStripMenuItem1})
        Me.ToolStripMenuItem182.Name = "ToolStripMenuItem182"
        Me.ToolStripMenuItem182.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem182.Text = "Analytical"
        '
        'ToolStripMenuItem183
        '
        Me.ToolStripMenuItem183.Name = "ToolStripMenuItem183"
        Me.ToolStripMenuItem183.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem183.Text = "Memory Test"
        '
        'ToolStripMenuItem184
        '
        Me.ToolStripMenuItem184.Name = "ToolStripMenuItem184"
        Me.ToolStripMenuItem184.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem184.Text = "Puzzles"
        '
        'ToolStripMenuItem185
        '
        Me.ToolStripMenuItem185.Name = "ToolStripMenuItem185"
        Me.ToolStripMenuItem185.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem185.Text = "Scramble Numbers"
        '
        'TextTwistToolStripMenuItem1
        '
        Me.TextTwistToolStripMenuItem1.Name = "TextTwistToolStripMenuItem1"
        Me.TextTwistToolStripMenuItem1.Size = New System.Drawing.Size(175, 22)
        Me.TextTwistToolStripMenuItem1.Text = "Text Twist"
        '
        'ToolStripMenuItem186
        '
        Me.ToolStripMenuItem186.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem187, Me.ToolStripMenuItem188, Me.ToolStripMenuItem193, Me.ToolStripMenuItem194, Me.ToolStripMenuItem195})
        Me.ToolStripMenuItem186.Name = "ToolStripMenuItem186"
        Me.ToolStripMenuItem186.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem186.Text = "My World"
        '
        'ToolStripMenuItem187
        '
        Me.ToolStripMenuItem187.Name = "ToolStripMenuItem187"
        Me.ToolStripMenuItem187.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem187.Text = "My Video"
        '
        'ToolStripMenuItem188
        '
        Me.ToolStripMenuItem188.Name = "ToolStripMenuItem188"
        Me.ToolStripMenuItem188.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem188.Text = "My Audio"
        '
        'ToolStripMenuItem193
        '
        Me.ToolStripMenuItem193.Name = "ToolStripMenuItem193"
        Me.ToolStripMenuItem193.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem193.Text = "Photo Albums"
        '
        'ToolStripMenuItem194
        '
        Me.ToolStripMenuItem194.Name = "ToolStripMenuItem194"
        Me.ToolStripMenuItem194.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem194.Text = "My Address Book"
        '
        'ToolStripMenuItem195
        '
        Me.ToolStripMenuItem195.Name = "ToolStripMenuItem195"
        Me.ToolStripMenuItem195.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem195.Text = "My Birthday List"
        '
        'ToolStripMenuItem196
        '
        Me.ToolStripMenuItem196.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem197, Me.ToolStripMenuItem198, Me.ToolStripMenuItem199, Me.ToolStripMenuItem200, Me.SpiralTikTakToeToolStripMenuItem})
        Me.ToolStripMenuItem196.Name = "ToolStripMenuItem196"
        Me.ToolStripMenuItem196.Size = New System.Drawing.Size(55, 20)
        Me.ToolStripMenuItem196.Text = "Games"
        '
        'ToolStripMenuItem197
        '
        Me.ToolStripMenuItem197.Name = "ToolStripMenuItem197"
        Me.ToolStripMenuItem197.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem197.Text = "Tic Tak Toe"
        '
        'ToolStripMenuItem198
        '
        Me.ToolStripMenuItem198.Name = "ToolStripMenuItem198"
        Me.ToolStripMenuItem198.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem198.Text = "Snake"
        '
        'ToolStripMenuItem199
        '
        Me.ToolStripMenuItem199.Name = "ToolStripMenuItem199"
        Me.ToolStripMenuItem199.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem199.Text = "Moving Blocks"
        '
        'ToolStripMenuItem200
        '
        Me.ToolStripMenuItem200.Name = "ToolStripMenuItem200"
        Me.ToolStripMenuItem200.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem200.Text = "Bouncing Balls"
        '
        'SpiralTikTakToeToolStripMenuItem
        '
        Me.SpiralTikTakToeToolStripMenuItem.Name = "SpiralTikTakToeToolStripMenuItem"
        Me.SpiralTikTakToeToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SpiralTikTakToeToolStripMenuItem.Text = "Spiral Tik Tak Toe"
        '
        'ToolStripMenuItem201
        '
        Me.ToolStripMenuItem201.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem202, Me.WordToolStripMenuItem1, Me.ExplorerToolStripMenuItem1})
        Me.ToolStripMenuItem201.Name = "ToolStripMenuItem201"
        Me.ToolStripMenuItem201.Size = New System.Drawing.Size(78, 20)
        Me.ToolStripMenuItem201.Text = "Computers"
        '
        'ToolStripMenuItem202
        '
        Me.ToolStripMenuItem202.Name = "ToolStripMenuItem202"
        Me.ToolStripMenuItem202.Size = New System.Drawing.Size(116, 22)
        Me.ToolStripMenuItem202.Text = "Internet"
        '
        'WordToolStripMenuItem1
        '
        Me.WordToolStripMenuItem1.Name = "WordToolStripMenuItem1"
        Me.WordToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.WordToolStripMenuItem1.Text = "Word"
        '
        'ExplorerToolStripMenuItem1
        '
        Me.ExplorerToolStripMenuItem1.Name = "ExplorerToolStripMenuItem1"
        Me.ExplorerToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.ExplorerToolStripMenuItem1.Text = "Explorer"
        '
        'CretivityToolStripMenuItem
        '
        Me.CretivityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VendingMachineToolStripMenuItem})
        Me.CretivityToolStripMenuItem.Name = "CretivityToolStripMenuItem"
        Me.CretivityToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.CretivityToolStripMenuItem.Text = "Creativity"
        '
        'VendingMachineToolStripMenuItem
        '
        Me.VendingMachineToolStripMenuItem.Name = "VendingMachineToolStripMenuItem"
        Me.VendingMachineToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.VendingMachineToolStripMenuItem.Text = "Vending Machine"
        '
        'ToolStripMenuItem203
        '
        Me.ToolStripMenuItem203.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem204, Me.ToolStripMenuItem205})
        Me.ToolStripMenuItem203.Name = "ToolStripMenuItem203"
        Me.ToolStripMenuItem203.Size = New System.Drawing.Size(56, 20)
        Me.ToolStripMenuItem203.Text = "Setting"
        '
        'ToolStripMenuItem204
        '
        Me.ToolStripMenuItem204.Name = "ToolStripMenuItem204"
        Me.ToolStripMenuItem204.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem204.Text = "Add Agents"
        '
        'ToolStripMenuItem205
        '
        Me.ToolStripMenuItem205.Name = "ToolStripMenuItem205"
        Me.ToolStripMenuItem205.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem205.Text = "Add Cursors"
        '
        'MenuStrip5
        '
        Me.MenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem67, Me.ToolStripMenuItem73, Me.ToolStripMenuItem109, Me.ToolStripMenuItem115, Me.ToolStripMenuItem118, Me.ToolStripMenuItem120, Me.ToolStripMenuItem126, Me.ToolStripMenuItem129, Me.ToolStripMenuItem133, Me.ToolStripMenuItem143, Me.ToolStripMenuItem148, Me.CreToolStripMenuItem, Me.ToolStripMenuItem158, Me.ToolStripMenuItem150})
        Me.MenuStrip5.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip5.Name = "MenuStrip5"
        Me.MenuStrip5.Size = New System.Drawing.Size(956, 24)
        Me.MenuStrip5.TabIndex = 4
        Me.MenuStrip5.Text = "MenuStrip5"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem68, Me.ToolStripMenuItem69})
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(72, 20)
        Me.ToolStripMenuItem67.Text = "Alphabets"
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem68.Text = "Identify Alphabets"
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem69.Text = "Missing Letters"
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem74, Me.ToolStripMenuItem75, Me.ToolStripMenuItem106, Me.ToolStripMenuItem107, Me.ToolStripMenuItem108})
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(68, 20)
        Me.ToolStripMenuItem73.Text = "Numbers"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem74.Text = "Counting"
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem75.Text = "Missing Numbers"
        '
        'ToolStripMenuItem106
        '
        Me.ToolStripMenuItem106.Name = "ToolStripMenuItem106"
        Me.ToolStripMenuItem106.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem106.Text = "Spell Numbers"
        '
        'ToolStripMenuItem107
        '
        Me.ToolStripMenuItem107.Name = "ToolStripMenuItem107"
        Me.ToolStripMenuItem107.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem107.Text = "Roman Numbers"
        '
        'ToolStripMenuItem108
        '
        Me.ToolStripMenuItem108.Name = "ToolStripMenuItem108"
        Me.ToolStripMenuItem108.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem108.Text = "Number to words"
        '
        'ToolStripMenuItem109
        '
        Me.ToolStripMenuItem109.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem110, Me.ToolStripMenuItem111, Me.ToolStripMenuItem112, Me.ToolStripMenuItem113, Me.ToolStripMenuItem114, Me.CalculatorToolStripMenuItem, Me.LengthConversionToolStripMenuItem, Me.TemperatureConversionToolStripMenuItem})
        Me.ToolStripMenuItem109.Name = "ToolStripMenuItem109"
        Me.ToolStripMenuItem109.Size = New System.Drawing.Size(52, 20)
        Me.ToolStripMenuItem109.Text = "Maths"
        '
        'ToolStripMenuItem110
        '
        Me.ToolStripMenuItem110.Name = "ToolStripMenuItem110"
        Me.ToolStripMenuItem110.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem110.Text = "Additions"
        '
        'ToolStripMenuItem111
        '
        Me.ToolStripMenuItem111.Name = "ToolStripMenuItem111"
        Me.ToolStripMenuItem111.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem111.Text = "Substractions"
        '
        'ToolStripMenuItem112
        '
        Me.ToolStripMenuItem112.Name = "ToolStripMenuItem112"
        Me.ToolStripMenuItem112.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem112.Text = "Math Multiplication"
        '
        'ToolStripMenuItem113
        '
        Me.ToolStripMenuItem113.Name = "ToolStripMenuItem113"
        Me.ToolStripMenuItem113.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem113.Text = "Math Tables"
        '
        'ToolStripMenuItem114
        '
        Me.ToolStripMenuItem114.Name = "ToolStripMenuItem114"
        Me.ToolStripMenuItem114.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem114.Text = "Calculate Age"
        '
        'ToolStripMenuItem115
        '
        Me.ToolStripMenuItem115.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem116, Me.ToolStripMenuItem117})
        Me.ToolStripMenuItem115.Name = "ToolStripMenuItem115"
        Me.ToolStripMenuItem115.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem115.Text = "Spelling"
        '
        'ToolStripMenuItem116
        '
        Me.ToolStripMenuItem116.Name = "ToolStripMenuItem116"
        Me.ToolStripMenuItem116.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem116.Text = "Learn Words"
        '
        'ToolStripMenuItem117
        '
        Me.ToolStripMenuItem117.Name = "ToolStripMenuItem117"
        Me.ToolStripMenuItem117.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem117.Text = "Spell Words"
        '
        'ToolStripMenuItem118
        '
        Me.ToolStripMenuItem118.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem119, Me.mDictionary, Me.LanguageTranslateToolStripMenuItem})
        Me.ToolStripMenuItem118.Name = "ToolStripMenuItem118"
        Me.ToolStripMenuItem118.Size = New System.Drawing.Size(79, 20)
        Me.ToolStripMenuItem118.Text = "Vocubulary"
        '
        'ToolStripMenuItem119
        '
        Me.ToolStripMenuItem119.Name = "ToolStripMenuItem119"
        Me.ToolStripMenuItem119.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem119.Text = "Visual Dictionary"
        '
        'ToolStripMenuItem120
        '
        Me.ToolStripMenuItem120.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem121, Me.ToolStripMenuItem122, Me.ToolStripMenuItem123, Me.ToolStripMenuItem124, Me.ToolStripMenuItem125, Me.MyCanvasToolStripMenuItem})
        Me.ToolStripMenuItem120.Name = "ToolStripMenuItem120"
        Me.ToolStripMenuItem120.Size = New System.Drawing.Size(53, 20)
        Me.ToolStripMenuItem120.Text = "Colors"
        '
        'ToolStripMenuItem121
        '
        Me.ToolStripMenuItem121.Name = "ToolStripMenuItem121"
        Me.ToolStripMenuItem121.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem121.Text = "White Board"
        '
        'ToolStripMenuItem122
        '
        Me.ToolStripMenuItem122.Name = "ToolStripMenuItem122"
        Me.ToolStripMenuItem122.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem122.Text = "Color Bites"
        '
        'ToolStripMenuItem123
        '
        Me.ToolStripMenuItem123.Name = "ToolStripMenuItem123"
        Me.ToolStripMenuItem123.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem123.Text = "Color Book"
        '
        'ToolStripMenuItem124
        '
        Me.ToolStripMenuItem124.Name = "ToolStripMenuItem124"
        Me.ToolStripMenuItem124.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem124.Text = "Paint Book"
        '
        'ToolStripMenuItem125
        '
        Me.ToolStripMenuItem125.Name = "ToolStripMenuItem125"
        Me.ToolStripMenuItem125.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem125.Text = "Drawing Paper"
        '
        'MyCanvasToolStripMenuItem
        '
        Me.MyCanvasToolStripMenuItem.Name = "MyCanvasToolStripMenuItem"
        Me.MyCanvasToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.MyCanvasToolStripMenuItem.Text = "My Canvas"
        '
        'ToolStripMenuItem126
        '
        Me.ToolStripMenuItem126.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem127, Me.ToolStripMenuItem128, Me.WorldClockToolStripMenuItem, Me.CalendarToolStripMenuItem2})
        Me.ToolStripMenuItem126.Name = "ToolStripMenuItem126"
        Me.ToolStripMenuItem126.Size = New System.Drawing.Size(46, 20)
        Me.ToolStripMenuItem126.Text = "Time"
        '
        'ToolStripMenuItem127
        '
        Me.ToolStripMenuItem127.Name = "ToolStripMenuItem127"
        Me.ToolStripMenuItem127.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem127.Text = "Clock"
        '
        'ToolStripMenuItem128
        '
        Me.ToolStripMenuItem128.Name = "ToolStripMenuItem128"
        Me.ToolStripMenuItem128.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem128.Text = "Calendar"
        '
        'ToolStripMenuItem129
        '
        Me.ToolStripMenuItem129.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem130, Me.ToolStripMenuItem131, Me.ToolStripMenuItem132, Me.TextTwistToolStripMenuItem})
        Me.ToolStripMenuItem129.Name = "ToolStripMenuItem129"
        Me.ToolStripMenuItem129.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem129.Text = "Analytical"
        '
        'ToolStripMenuItem130
        '
        Me.ToolStripMenuItem130.Name = "ToolStripMenuItem130"
        Me.ToolStripMenuItem130.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem130.Text = "Memory Test"
        '
        'ToolStripMenuItem131
        '
        Me.ToolStripMenuItem131.Name = "ToolStripMenuItem131"
        Me.ToolStripMenuItem131.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem131.Text = "Puzzles"
        '
        'ToolStripMenuItem132
        '
        Me.ToolStripMenuItem132.Name = "ToolStripMenuItem132"
        Me.ToolStripMenuItem132.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem132.Text = "Scramble Numbers"
        '
        'ToolStripMenuItem133
        '
        Me.ToolStripMenuItem133.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem134, Me.ToolStripMenuItem135, Me.ToolStripMenuItem136, Me.ToolStripMenuItem137, Me.ToolStripMenuItem138, Me.ToolStripMenuItem140, Me.ToolStripMenuItem141, Me.ToolStripMenuItem142, Me.mAddressBook, Me.mBirthdayList, Me.MediaManagementToolStripMenuItem, Me.OnlineRadioToolStripMenuItem})
        Me.ToolStripMenuItem133.Name = "ToolStripMenuItem133"
        Me.ToolStripMenuItem133.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem133.Text = "My World"
        '
        'ToolStripMenuItem134
        '
        Me.ToolStripMenuItem134.Name = "ToolStripMenuItem134"
        Me.ToolStripMenuItem134.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem134.Text = "My Video"
        '
        'ToolStripMenuItem135
        '
        Me.ToolStripMenuItem135.Name = "ToolStripMenuItem135"
        Me.ToolStripMenuItem135.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem135.Text = "My Audio"
        '
        'ToolStripMenuItem136
        '
        Me.ToolStripMenuItem136.Name = "ToolStripMenuItem136"
        Me.ToolStripMenuItem136.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem136.Text = "World Around"
        '
        'ToolStripMenuItem137
        '
        Me.ToolStripMenuItem137.Name = "ToolStripMenuItem137"
        Me.ToolStripMenuItem137.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem137.Text = "Nursery Rhymes"
        '
        'ToolStripMenuItem138
        '
        Me.ToolStripMenuItem138.Name = "ToolStripMenuItem138"
        Me.ToolStripMenuItem138.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem138.Text = "Natural Sounds"
        '
        'ToolStripMenuItem140
        '
        Me.ToolStripMenuItem140.Name = "ToolStripMenuItem140"
        Me.ToolStripMenuItem140.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem140.Text = "Photo Albums"
        '
        'ToolStripMenuItem141
        '
        Me.ToolStripMenuItem141.Name = "ToolStripMenuItem141"
        Me.ToolStripMenuItem141.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem141.Text = "My Address Book"
        '
        'ToolStripMenuItem142
        '
        Me.ToolStripMenuItem142.Name = "ToolStripMenuItem142"
        Me.ToolStripMenuItem142.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem142.Text = "My Birthday List"
        '
        'ToolStripMenuItem143
        '
        Me.ToolStripMenuItem143.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem144, Me.ToolStripMenuItem145, Me.ToolStripMenuItem146})
        Me.ToolStripMenuItem143.Name = "ToolStripMenuItem143"
        Me.ToolStripMenuItem143.Size = New System.Drawing.Size(55, 20)
        Me.ToolStripMenuItem143.Text = "Games"
        '
        'ToolStripMenuItem144
        '
        Me.ToolStripMenuItem144.Name = "ToolStripMenuItem144"
        Me.ToolStripMenuItem144.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem144.Text = "Tic Tak Toe"
        '
        'ToolStripMenuItem145
        '
        Me.ToolStripMenuItem145.Name = "ToolStripMenuItem145"
        Me.ToolStripMenuItem145.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem145.Text = "Snake"
        '
        'ToolStripMenuItem146
        '
        Me.ToolStripMenuItem146.Name = "ToolStripMenuItem146"
        Me.ToolStripMenuItem146.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem146.Text = "Moving Blocks"
        '
        'ToolStripMenuItem148
        '
        Me.ToolStripMenuItem148.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem149, Me.WordToolStripMenuItem, Me.ASCIITableToolStripMenuItem, Me.HardwareInfoToolStripMenuItem, Me.WallPaperToolStripMenuItem, Me.EmptyRecycleBinToolStripMenuItem})
        Me.ToolStripMenuItem148.Name = "ToolStripMenuItem148"
        Me.ToolStripMenuItem148.Size = New System.Drawing.Size(78, 20)
        Me.ToolStripMenuItem148.Text = "Computers"
        '
        'TextTwistToolStripMenuItem
        '
        Me.TextTwistToolStripMenuItem.Name = "TextTwistToolStripMenuItem"
        Me.TextTwistToolStripMenuItem.Text = "Text Twist"
        '
        'mDictionary
        '
        Me.mDictionary.Name = "mDictionary"
        Me.mDictionary.Text = "Dictionary"
        '
        'LanguageTranslateToolStripMenuItem
        '
        Me.LanguageTranslateToolStripMenuItem.Name = "LanguageTranslateToolStripMenuItem"
        Me.LanguageTranslateToolStripMenuItem.Text = "Language Translate"
        '
        'CalculatorToolStripMenuItem
        '
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.Text = "Calculator"
        '
        'LengthConversionToolStripMenuItem
        '
        Me.LengthConversionToolStripMenuItem.Name = "LengthConversionToolStripMenuItem"
        Me.LengthConversionToolStripMenuItem.Text = "Length Conversion"
        '
        'TemperatureConversionToolStripMenuItem
        '
        Me.TemperatureConversionToolStripMenuItem.Name = "TemperatureConversionToolStripMenuItem"
        Me.TemperatureConversionToolStripMenuItem.Text = "Temperature Conversion"
        '
        'WorldClockToolStripMenuItem
        '
        Me.WorldClockToolStripMenuItem.Name = "WorldClockToolStripMenuItem"
        Me.WorldClockToolStripMenuItem.Text = "World Clock"
        '
        'CalendarToolStripMenuItem2
        '
        Me.CalendarToolStripMenuItem2.Name = "CalendarToolStripMenuItem2"
        Me.CalendarToolStripMenuItem2.Text = "Draw Calendar"
        '
        'mAddressBook
        '
        Me.mAddressBook.Name = "mAddressBook"
        Me.mAddressBook.Text = "Address Book"
        '
        'mBirthdayList
        '
        Me.mBirthdayList.Name = "mBirthdayList"
        Me.mBirthdayList.Text = "My Friend's Birthday List"
        '
        'MediaManagementToolStripMenuItem
        '
        Me.MediaManagementToolStripMenuItem.Name = "MediaManagementToolStripMenuItem"
        Me.MediaManagementToolStripMenuItem.Text = "Media Management"
        '
        'OnlineRadioToolStripMenuItem
        '
        Me.OnlineRadioToolStripMenuItem.Name = "OnlineRadioToolStripMenuItem"
        Me.OnlineRadioToolStripMenuItem.Text = "Online Radio"
        '
        'ASCIITableToolStripMenuItem
        '
        Me.ASCIITableToolStripMenuItem.Name = "ASCIITableToolStripMenuItem"
        Me.ASCIITableToolStripMenuItem.Text = "ASCII Table"
        '
        'HardwareInfoToolStripMenuItem
        '
        Me.HardwareInfoToolStripMenuItem.Name = "HardwareInfoToolStripMenuItem"
        Me.HardwareInfoToolStripMenuItem.Text = "Hardware Info"
        '
        'WallPaperToolStripMenuItem
        '
        Me.WallPaperToolStripMenuItem.Name = "WallPaperToolStripMenuItem"
        Me.WallPaperToolStripMenuItem.Text = "Wall Paper"
        '
        'EmptyRecycleBinToolStripMenuItem
        '
        Me.EmptyRecycleBinToolStripMenuItem.Name = "EmptyRecycleBinToolStripMenuItem"
        Me.EmptyRecycleBinToolStripMenuItem.Text = "Empty Recycle Bin"
        '
        'ToolStripMenuItem149
        '
        Me.ToolStripMenuItem149.Name = "ToolStripMenuItem149"
        Me.ToolStripMenuItem149.Size = New System.Drawing.Size(115, 22)
        Me.ToolStripMenuItem149.Text = "Internet"
        '
        'WordToolStripMenuItem
        '
        Me.WordToolStripMenuItem.Name = "WordToolStripMenuItem"
        Me.WordToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.WordToolStripMenuItem.Text = "Word"
        '
        'CreToolStripMenuItem
        '
        Me.CreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VendingToolStripMenuItem})
        Me.CreToolStripMenuItem.Name = "CreToolStripMenuItem"
        Me.CreToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.CreToolStripMenuItem.Text = "Creativity"
        '
        'VendingToolStripMenuItem
        '
        Me.VendingToolStripMenuItem.Name = "VendingToolStripMenuItem"
        Me.VendingToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.VendingToolStripMenuItem.Text = "Vending "
        '
        'ToolStripMenuItem158
        '
        Me.ToolStripMenuItem158.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem159, Me.ToolStripMenuItem163})
        Me.ToolStripMenuItem158.Name = "ToolStripMenuItem158"
        Me.ToolStripMenuItem158.Size = New System.Drawing.Size(75, 20)
        Me.ToolStripMenuItem158.Text = "Green Kids"
        '
        'ToolStripMenuItem159
        '
        Me.ToolStripMenuItem159.Name = "ToolStripMenuItem159"
        Me.ToolStripMenuItem159.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem159.Text = "Saving water"
        '
        'ToolStripMenuItem163
        '
        Me.ToolStripMenuItem163.Name = "ToolStripMenuItem163"
        Me.ToolStripMenuItem163.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem163.Text = "Energy Sources"
        '
        'ToolStripMenuItem150
        '
        Me.ToolStripMenuItem150.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem151, Me.ToolStripMenuItem152})
        Me.ToolStripMenuItem150.Name = "ToolStripMenuItem150"
        Me.ToolStripMenuItem150.Size = New System.Drawing.Size(56, 20)
        Me.ToolStripMenuItem150.Text = "Setting"
        '
        'ToolStripMenuItem151
        '
        Me.ToolStripMenuItem151.Name = "ToolStripMenuItem151"
        Me.ToolStripMenuItem151.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem151.Text = "Add Agents"
        '
        'ToolStripMenuItem152
        '
        Me.ToolStripMenuItem152.Name = "ToolStripMenuItem152"
        Me.ToolStripMenuItem152.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem152.Text = "Add Cursors"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.MenuStrip7)
        Me.TabPage6.Location = New System.Drawing.Point(4, 27)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(956, 419)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Registration"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'MenuStrip7
        '
        Me.MenuStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistrationToolStripMenuItem})
        Me.MenuStrip7.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip7.Name = "MenuStrip7"
        Me.MenuStrip7.Size = New System.Drawing.Size(950, 24)
        Me.MenuStrip7.TabIndex = 0
        Me.MenuStrip7.Text = "MenuStrip7"
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.RegistrationToolStripMenuItem.Text = "Registration"
        '
        'MyActivities
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(984, 490)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MyActivities"
        Me.Text = "My Activity List"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip3.ResumeLayout(False)
        Me.MenuStrip3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip4.ResumeLayout(False)
        Me.MenuStrip4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip6.ResumeLayout(False)
        Me.MenuStrip6.PerformLayout()
        Me.MenuStrip5.ResumeLayout(False)
        Me.MenuStrip5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.MenuStrip7.ResumeLayout(False)
        Me.MenuStrip7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
