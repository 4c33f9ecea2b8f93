Partial Class App1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.SysInfo = New System.Windows.Forms.TabPage()
        Me.sfcscan = New System.Windows.Forms.Button()
        Me.recovery = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Compname = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.username = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ram = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.systype = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.processor = New System.Windows.Forms.Label()
        Me.wei = New System.Windows.Forms.Label()
        Me.os = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Taskbar1 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.val = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.delaytime = New System.Windows.Forms.TrackBar()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.rightmargin = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.leftmargin = New System.Windows.Forms.TrackBar()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.bottommargin = New System.Windows.Forms.TrackBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.topmargin = New System.Windows.Forms.TrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.minthumbnail = New System.Windows.Forms.TrackBar()
        Me.slide5 = New System.Windows.Forms.TextBox()
        Me.maxthumbnail = New System.Windows.Forms.TrackBar()
        Me.slide4 = New System.Windows.Forms.TextBox()
        Me.slide1 = New System.Windows.Forms.TextBox()
        Me.slide3 = New System.Windows.Forms.TextBox()
        Me.slide2 = New System.Windows.Forms.TextBox()
        Me.slide11 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Taskbar = New System.Windows.Forms.CheckBox()
        Me.space = New System.Windows.Forms.CheckBox()
        Me.clock = New System.Windows.Forms.CheckBox()
        Me.taskbuttons = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.removeactioncenter = New System.Windows.Forms.CheckBox()
        Me.removebattery = New System.Windows.Forms.CheckBox()
        Me.clockforever = New System.Windows.Forms.CheckBox()
        Me.network = New System.Windows.Forms.CheckBox()
        Me.volume = New System.Windows.Forms.CheckBox()
        Me.notifyarea = New System.Windows.Forms.CheckBox()
        Me.FileExplorer = New System.Windows.Forms.TabPage()
        Me.removeshortarrows = New System.Windows.Forms.Button()
        Me.removeshortc = New System.Windows.Forms.CheckBox()
        Me.delpagefile = New System.Windows.Forms.CheckBox()
        Me.disableaeropeek = New System.Windows.Forms.CheckBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.changewindowpaddingsize = New System.Windows.Forms.DomainUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.enablecheckbox = New System.Windows.Forms.CheckBox()
        Me.restorelastopened = New System.Windows.Forms.CheckBox()
        Me.lastactivewindow = New System.Windows.Forms.CheckBox()
        Me.showstatusbar = New System.Windows.Forms.CheckBox()
        Me.disableaerosnap = New System.Windows.Forms.CheckBox()
        Me.disableaeroshake = New System.Windows.Forms.CheckBox()
        Me.launchfoldersina = New System.Windows.Forms.CheckBox()
        Me.hidepreviewpane = New System.Windows.Forms.CheckBox()
        Me.disablefullrowsel = New System.Windows.Forms.CheckBox()
        Me.disableinfotipfor = New System.Windows.Forms.CheckBox()
        Me.dontshowlowdisk = New System.Windows.Forms.CheckBox()
        Me.enableautocolorization = New System.Windows.Forms.CheckBox()
        Me.showwindowsversion = New System.Windows.Forms.CheckBox()
        Me.ModernUI = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.clearrecentlistitems = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.enablefirstsignin = New System.Windows.Forms.CheckBox()
        Me.disablehibernate = New System.Windows.Forms.CheckBox()
        Me.disablepasswordreveal = New System.Windows.Forms.CheckBox()
        Me.turnonsmartscreenfilterstore = New System.Windows.Forms.CheckBox()
        Me.disablechangingstart = New System.Windows.Forms.CheckBox()
        Me.enabletilelock = New System.Windows.Forms.CheckBox()
        Me.disablelookfor = New System.Windows.Forms.CheckBox()
        Me.disabletoastnotify = New System.Windows.Forms.CheckBox()
        Me.disableyouhavenew = New System.Windows.Forms.CheckBox()
        Me.notificationsdisplay = New System.Windows.Forms.TrackBar()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.disablechanginglockscreenim = New System.Windows.Forms.CheckBox()
        Me.slideshowdura = New System.Windows.Forms.NumericUpDown()
        Me.disablelockscr = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.enableuserswitching = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.usethosepicswhich = New System.Windows.Forms.CheckBox()
        Me.sevenonbattery = New System.Windows.Forms.CheckBox()
        Me.enableslideshow = New System.Windows.Forms.CheckBox()
        Me.Start1 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.dontreplacecmd = New System.Windows.Forms.CheckBox()
        Me.showcharms = New System.Windows.Forms.CheckBox()
        Me.showdesktopback = New System.Windows.Forms.CheckBox()
        Me.switchbtwrecentapps = New System.Windows.Forms.CheckBox()
        Me.listdesktopapps = New System.Windows.Forms.CheckBox()
        Me.gotodesktopinstead = New System.Windows.Forms.CheckBox()
        Me.showtheapps = New System.Windows.Forms.CheckBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.textuserpicture = New System.Windows.Forms.TextBox()
        Me.textusernameslide = New System.Windows.Forms.TextBox()
        Me.textrighttoleft = New System.Windows.Forms.TextBox()
        Me.textlefttoright = New System.Windows.Forms.TextBox()
        Me.userpictureslide = New System.Windows.Forms.TrackBar()
        Me.usernameslide = New System.Windows.Forms.TrackBar()
        Me.righttoleft1 = New System.Windows.Forms.TrackBar()
        Me.lefttoright = New System.Windows.Forms.TrackBar()
        Me.playstartanimation = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Start2 = New System.Windows.Forms.TabPage()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.enableAnimations = New System.Windows.Forms.Button()
        Me.disableAnimations = New System.Windows.Forms.Button()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.hideall = New System.Windows.Forms.CheckBox()
        Me.showsignout = New System.Windows.Forms.CheckBox()
        Me.showlock = New System.Windows.Forms.CheckBox()
        Me.showsleep = New System.Windows.Forms.CheckBox()
        Me.showhibernate = New System.Windows.Forms.CheckBox()
        Me.enableaccesstocamera = New System.Windows.Forms.CheckBox()
        Me.showmoreapps = New System.Windows.Forms.CheckBox()
        Me.hidepower = New System.Windows.Forms.CheckBox()
        Me.hideminimizebutton = New System.Windows.Forms.CheckBox()
        Me.ThisPc = New System.Windows.Forms.TabPage()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.thispcapply = New System.Windows.Forms.Button()
        Me.controlpanelthispc = New System.Windows.Forms.CheckBox()
        Me.personalizationthispc = New System.Windows.Forms.CheckBox()
        Me.windowsupdatesthispc = New System.Windows.Forms.CheckBox()
        Me.recyclebinthispc = New System.Windows.Forms.CheckBox()
        Me.programsandfeaturesthispc = New System.Windows.Forms.CheckBox()
        Me.troubleshootingthispc = New System.Windows.Forms.CheckBox()
        Me.folderoptionsthispc = New System.Windows.Forms.CheckBox()
        Me.networksharing = New System.Windows.Forms.CheckBox()
        Me.poweroptions = New System.Windows.Forms.CheckBox()
        Me.Useraccountsthispc = New System.Windows.Forms.CheckBox()
        Me.modernsearch = New System.Windows.Forms.CheckBox()
        Me.onedrive = New System.Windows.Forms.CheckBox()
        Me.displaythispc = New System.Windows.Forms.CheckBox()
        Me.sysrestorethispc = New System.Windows.Forms.CheckBox()
        Me.actioncenterthispc = New System.Windows.Forms.CheckBox()
        Me.systemthispc = New System.Windows.Forms.CheckBox()
        Me.UserAccounts = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.disablecad = New System.Windows.Forms.CheckBox()
        Me.enableverbose = New System.Windows.Forms.CheckBox()
        Me.enabledetectionof = New System.Windows.Forms.CheckBox()
        Me.enableadminapproval = New System.Windows.Forms.CheckBox()
        Me.enablevirtualization = New System.Windows.Forms.CheckBox()
        Me.disableswitching = New System.Windows.Forms.CheckBox()
        Me.disableupdatinggroup = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Performance = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.eightmb = New System.Windows.Forms.RadioButton()
        Me.sixmb = New System.Windows.Forms.RadioButton()
        Me.fourmb = New System.Windows.Forms.RadioButton()
        Me.threemb = New System.Windows.Forms.RadioButton()
        Me.twomb = New System.Windows.Forms.RadioButton()
        Me.onemb = New System.Windows.Forms.RadioButton()
        Me.halfmb = New System.Windows.Forms.RadioButton()
        Me.chothaimb = New System.Windows.Forms.RadioButton()
        Me.turnoffsearchindexer = New System.Windows.Forms.CheckBox()
        Me.disableautomaticfolderviewdis = New System.Windows.Forms.CheckBox()
        Me.alwaysunloaddlls = New System.Windows.Forms.CheckBox()
        Me.restartshellauto = New System.Windows.Forms.CheckBox()
        Me.disablesmooth = New System.Windows.Forms.CheckBox()
        Me.increasepriorityof = New System.Windows.Forms.CheckBox()
        Me.disablewinupdate = New System.Windows.Forms.CheckBox()
        Me.disableprinterspool = New System.Windows.Forms.CheckBox()
        Me.disablesuperfe = New System.Windows.Forms.CheckBox()
        Me.disableprefetchser = New System.Windows.Forms.CheckBox()
        Me.disablewinsecuritycenterservice = New System.Windows.Forms.CheckBox()
        Me.disabletabletinout = New System.Windows.Forms.CheckBox()
        Me.disablewintime = New System.Windows.Forms.CheckBox()
        Me.autoendnonrespon = New System.Windows.Forms.CheckBox()
        Me.third = New System.Windows.Forms.Label()
        Me.second = New System.Windows.Forms.Label()
        Me.thirdbar = New System.Windows.Forms.TrackBar()
        Me.first = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.secondbar = New System.Windows.Forms.TrackBar()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.firstbar = New System.Windows.Forms.TrackBar()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Security = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.disablewinstore = New System.Windows.Forms.CheckBox()
        Me.disableaddfeatures = New System.Windows.Forms.CheckBox()
        Me.disablewinmobilitycenter = New System.Windows.Forms.CheckBox()
        Me.disableautorestartaf = New System.Windows.Forms.CheckBox()
        Me.removecomplete = New System.Windows.Forms.CheckBox()
        Me.disablewinupdates = New System.Windows.Forms.CheckBox()
        Me.disablewinsoundrecorder = New System.Windows.Forms.CheckBox()
        Me.disablewinscripthost = New System.Windows.Forms.CheckBox()
        Me.disablewinerrorreporting = New System.Windows.Forms.CheckBox()
        Me.disablewinmediacenter = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.turnoffuser = New System.Windows.Forms.CheckBox()
        Me.disabledisplayper = New System.Windows.Forms.CheckBox()
        Me.disableaccesstotaskbarcon = New System.Windows.Forms.CheckBox()
        Me.disablechangingwallpaper = New System.Windows.Forms.CheckBox()
        Me.restrictaccesstotaskbarandstart = New System.Windows.Forms.CheckBox()
        Me.disableexplorercontextmenu = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.disableinternetcomm = New System.Windows.Forms.CheckBox()
        Me.disablesnapins = New System.Windows.Forms.CheckBox()
        Me.disableadminshares = New System.Windows.Forms.CheckBox()
        Me.disablefolderoptionsmenu = New System.Windows.Forms.CheckBox()
        Me.disableencryptingfile = New System.Windows.Forms.CheckBox()
        Me.disablesysrestore = New System.Windows.Forms.CheckBox()
        Me.disablecolorandappear = New System.Windows.Forms.CheckBox()
        Me.disablecmndprompt = New System.Windows.Forms.CheckBox()
        Me.disablewinkeyshortcuts = New System.Windows.Forms.CheckBox()
        Me.disabletskmngr = New System.Windows.Forms.CheckBox()
        Me.disablecontrlpanel = New System.Windows.Forms.CheckBox()
        Me.disableautologon = New System.Windows.Forms.CheckBox()
        Me.disabletheability = New System.Windows.Forms.CheckBox()
        Me.disabletheabilityofshutdown = New System.Windows.Forms.CheckBox()
        Me.disableuseraccountcontrol = New System.Windows.Forms.CheckBox()
        Me.disableregedit = New System.Windows.Forms.CheckBox()
        Me.IE = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.enablesmartscreen = New System.Windows.Forms.CheckBox()
        Me.enabledom = New System.Windows.Forms.CheckBox()
        Me.usesoftwarerendering = New System.Windows.Forms.CheckBox()
        Me.showhttpserror = New System.Windows.Forms.CheckBox()
        Me.disablescriptdebug = New System.Windows.Forms.CheckBox()
        Me.enablethirdparty = New System.Windows.Forms.CheckBox()
        Me.disableactivescripting = New System.Windows.Forms.CheckBox()
        Me.disablescriptingofjava = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.showtabsbelowaddress = New System.Windows.Forms.CheckBox()
        Me.notifywhendownloadcompletes = New System.Windows.Forms.CheckBox()
        Me.speedupie = New System.Windows.Forms.CheckBox()
        Me.enablesomooth = New System.Windows.Forms.CheckBox()
        Me.enabledonottrac = New System.Windows.Forms.CheckBox()
        Me.enableautoim = New System.Windows.Forms.CheckBox()
        Me.allowrunningexec = New System.Windows.Forms.CheckBox()
        Me.checkexecsign = New System.Windows.Forms.CheckBox()
        Me.loadinfullscreen = New System.Windows.Forms.CheckBox()
        Me.warnonclosingmultiple = New System.Windows.Forms.CheckBox()
        Me.autohidetabbar = New System.Windows.Forms.CheckBox()
        Me.clearcacheon = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.enablecaret = New System.Windows.Forms.CheckBox()
        Me.homepage = New System.Windows.Forms.TextBox()
        Me.usecleartype = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.enablesuggeste = New System.Windows.Forms.CheckBox()
        Me.enablemenubar = New System.Windows.Forms.CheckBox()
        Me.disablecompati = New System.Windows.Forms.CheckBox()
        Me.ModernApps = New System.Windows.Forms.TabPage()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.iconsize = New System.Windows.Forms.TrackBar()
        Me.currenticonsize = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.convertintoTiles = New System.Windows.Forms.CheckBox()
        Me.modreadinglist = New System.Windows.Forms.CheckBox()
        Me.modStore = New System.Windows.Forms.CheckBox()
        Me.modVideo = New System.Windows.Forms.CheckBox()
        Me.modCalender = New System.Windows.Forms.CheckBox()
        Me.modernclick = New System.Windows.Forms.Button()
        Me.modSports = New System.Windows.Forms.CheckBox()
        Me.modweather = New System.Windows.Forms.CheckBox()
        Me.modgames = New System.Windows.Forms.CheckBox()
        Me.modfinance = New System.Windows.Forms.CheckBox()
        Me.modmusic = New System.Windows.Forms.CheckBox()
        Me.modmail = New System.Windows.Forms.CheckBox()
        Me.modpeople = New System.Windows.Forms.CheckBox()
        Me.modmaps = New System.Windows.Forms.CheckBox()
        Me.modtravel = New System.Windows.Forms.CheckBox()
        Me.cbreadinglist = New System.Windows.Forms.ComboBox()
        Me.cbstore = New System.Windows.Forms.ComboBox()
        Me.modnews = New System.Windows.Forms.CheckBox()
        Me.cbvideo = New System.Windows.Forms.ComboBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.cbcalender = New System.Windows.Forms.ComboBox()
        Me.cbsports = New System.Windows.Forms.ComboBox()
        Me.cbweather = New System.Windows.Forms.ComboBox()
        Me.cbgames = New System.Windows.Forms.ComboBox()
        Me.cbfinance = New System.Windows.Forms.ComboBox()
        Me.cbmusic = New System.Windows.Forms.ComboBox()
        Me.cbmail = New System.Windows.Forms.ComboBox()
        Me.cbpeople = New System.Windows.Forms.ComboBox()
        Me.cbmaps = New System.Windows.Forms.ComboBox()
        Me.cbtravel = New System.Windows.Forms.ComboBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.cbnews = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.DesktopContextMenu = New System.Windows.Forms.TabPage()
        Me.godmode = New System.Windows.Forms.CheckBox()
        Me.restartdesktop = New System.Windows.Forms.CheckBox()
        Me.shutdowndesktop = New System.Windows.Forms.CheckBox()
        Me.clearclipboard = New System.Windows.Forms.CheckBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.wdfullscan = New System.Windows.Forms.CheckBox()
        Me.wdquickscan = New System.Windows.Forms.CheckBox()
        Me.wdsettings = New System.Windows.Forms.CheckBox()
        Me.wdupdate = New System.Windows.Forms.CheckBox()
        Me.wdopen = New System.Windows.Forms.CheckBox()
        Me.cbdefender = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.cbsoundrecor = New System.Windows.Forms.ComboBox()
        Me.cbsnipping = New System.Windows.Forms.ComboBox()
        Me.cbresmon = New System.Windows.Forms.ComboBox()
        Me.cbremote = New System.Windows.Forms.ComboBox()
        Me.cbregedit = New System.Windows.Forms.ComboBox()
        Me.cbpowershell = New System.Windows.Forms.ComboBox()
        Me.cbpaint = New System.Windows.Forms.ComboBox()
        Me.cbgodmode = New System.Windows.Forms.ComboBox()
        Me.cbrestart = New System.Windows.Forms.ComboBox()
        Me.cbshutdown = New System.Windows.Forms.ComboBox()
        Me.cbclearclip = New System.Windows.Forms.ComboBox()
        Me.cbwmp = New System.Windows.Forms.ComboBox()
        Me.cbonscreen = New System.Windows.Forms.ComboBox()
        Me.cbexplorer = New System.Windows.Forms.ComboBox()
        Me.cbnotepad = New System.Windows.Forms.ComboBox()
        Me.cbnarrator = New System.Windows.Forms.ComboBox()
        Me.cbsystemrestore = New System.Windows.Forms.ComboBox()
        Me.cbmagnifier = New System.Windows.Forms.ComboBox()
        Me.cbtaskmgr = New System.Windows.Forms.ComboBox()
        Me.cbie = New System.Windows.Forms.ComboBox()
        Me.cbcreatecontext = New System.Windows.Forms.ComboBox()
        Me.cbcmd = New System.Windows.Forms.ComboBox()
        Me.cbstickynotes = New System.Windows.Forms.ComboBox()
        Me.cbcalculator = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.soundrecorder = New System.Windows.Forms.CheckBox()
        Me.snipping = New System.Windows.Forms.CheckBox()
        Me.resmon = New System.Windows.Forms.CheckBox()
        Me.remotedesktop = New System.Windows.Forms.CheckBox()
        Me.regedit = New System.Windows.Forms.CheckBox()
        Me.powershell = New System.Windows.Forms.CheckBox()
        Me.wmp = New System.Windows.Forms.CheckBox()
        Me.paint1 = New System.Windows.Forms.CheckBox()
        Me.onscreen = New System.Windows.Forms.CheckBox()
        Me.explorer = New System.Windows.Forms.CheckBox()
        Me.notepad = New System.Windows.Forms.CheckBox()
        Me.narrator = New System.Windows.Forms.CheckBox()
        Me.systemrestore = New System.Windows.Forms.CheckBox()
        Me.taskmgr = New System.Windows.Forms.CheckBox()
        Me.magnifier = New System.Windows.Forms.CheckBox()
        Me.iecontext = New System.Windows.Forms.CheckBox()
        Me.stickynotes = New System.Windows.Forms.CheckBox()
        Me.createrestorecontext = New System.Windows.Forms.CheckBox()
        Me.cmd = New System.Windows.Forms.CheckBox()
        Me.calculator = New System.Windows.Forms.CheckBox()
        Me.contextmenuapply = New System.Windows.Forms.Button()
        Me.FileExplorer2 = New System.Windows.Forms.TabPage()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.addmoveto = New System.Windows.Forms.CheckBox()
        Me.addscanwithdefender = New System.Windows.Forms.CheckBox()
        Me.addcopyto = New System.Windows.Forms.CheckBox()
        Me.addopencommand = New System.Windows.Forms.CheckBox()
        Me.addtakeownership = New System.Windows.Forms.CheckBox()
        Me.Additional = New System.Windows.Forms.TabPage()
        Me.useautoplayforall = New System.Windows.Forms.CheckBox()
        Me.scrollbarwidth = New System.Windows.Forms.TrackBar()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.integratetodesktop = New System.Windows.Forms.CheckBox()
        Me.runonstartup = New System.Windows.Forms.CheckBox()
        Me.autorestart = New System.Windows.Forms.CheckBox()
        Me.cursorblinkingtime = New System.Windows.Forms.NumericUpDown()
        Me.blinkingcursorwidth = New System.Windows.Forms.NumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Preventnetworkautodiscovery = New System.Windows.Forms.CheckBox()
        Me.hideentire = New System.Windows.Forms.CheckBox()
        Me.disabledefaultadminand = New System.Windows.Forms.CheckBox()
        Me.setglobalnetworkoff = New System.Windows.Forms.CheckBox()
        Me.enablentlm2 = New System.Windows.Forms.CheckBox()
        Me.DisablerecentsharesinNetworkPlaces = New System.Windows.Forms.CheckBox()
        Me.HidecomputerfromtheBrowserlist = New System.Windows.Forms.CheckBox()
        Me.Restrictaccessoveranonymousconnections = New System.Windows.Forms.CheckBox()
        Me.EnabletheNetworkAdapterOnboardProcessor = New System.Windows.Forms.CheckBox()
        Me.dpiscale = New System.Windows.Forms.DomainUpDown()
        Me.DomainUpDown2 = New System.Windows.Forms.DomainUpDown()
        Me.turnoffautomatictermination = New System.Windows.Forms.CheckBox()
        Me.usesmalltaskbaricons = New System.Windows.Forms.CheckBox()
        Me.showballoons = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.hideinactiveicons = New System.Windows.Forms.CheckBox()
        Me.About = New System.Windows.Forms.TabPage()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.sideadditional = New System.Windows.Forms.LinkLabel()
        Me.sidecontextmenu = New System.Windows.Forms.LinkLabel()
        Me.sideabout = New System.Windows.Forms.LinkLabel()
        Me.sideie = New System.Windows.Forms.LinkLabel()
        Me.sidesecurity = New System.Windows.Forms.LinkLabel()
        Me.sideperformance = New System.Windows.Forms.LinkLabel()
        Me.sideuser = New System.Windows.Forms.LinkLabel()
        Me.sidesysinfo = New System.Windows.Forms.LinkLabel()
        Me.sidecustomiza = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip12 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.SysInfo.SuspendLayout()
        Me.Taskbar1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.delaytime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rightmargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leftmargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bottommargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.topmargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minthumbnail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maxthumbnail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.FileExplorer.SuspendLayout()
        Me.ModernUI.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.notificationsdisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.slideshowdura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Start1.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.userpictureslide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.usernameslide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.righttoleft1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lefttoright, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Start2.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.ThisPc.SuspendLayout()
        Me.UserAccounts.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Performance.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.thirdbar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secondbar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.firstbar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Security.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.IE.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ModernApps.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.iconsize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DesktopContextMenu.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.FileExplorer2.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Additional.SuspendLayout()
        CType(Me.scrollbarwidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.cursorblinkingtime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blinkingcursorwidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.About.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.SysInfo)
        Me.TabControl1.Controls.Add(Me.Taskbar1)
        Me.TabControl1.Controls.Add(Me.FileExplorer)
        Me.TabControl1.Controls.Add(Me.ModernUI)
        Me.TabControl1.Controls.Add(Me.Start1)
        Me.TabControl1.Controls.Add(Me.Start2)
        Me.TabControl1.Controls.Add(Me.ThisPc)
        Me.TabControl1.Controls.Add(Me.UserAccounts)
        Me.TabControl1.Controls.Add(Me.Performance)
        Me.TabControl1.Controls.Add(Me.Security)
        Me.TabControl1.Controls.Add(Me.IE)
        Me.TabControl1.Controls.Add(Me.ModernApps)
        Me.TabControl1.Controls.Add(Me.DesktopContextMenu)
        Me.TabControl1.Controls.Add(Me.FileExplorer2)
        Me.TabControl1.Controls.Add(Me.Additional)
        Me.TabControl1.Controls.Add(Me.About)
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(220, 3)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(748, 568)
        Me.TabControl1.TabIndex = 0
        '
        'SysInfo
        '
        Me.SysInfo.Controls.Add(Me.sfcscan)
        Me.SysInfo.Controls.Add(Me.recovery)
        Me.SysInfo.Controls.Add(Me.Label34)
        Me.SysInfo.Controls.Add(Me.Label41)
        Me.SysInfo.Controls.Add(Me.Compname)
        Me.SysInfo.Controls.Add(Me.Label50)
        Me.SysInfo.Controls.Add(Me.Label49)
        Me.SysInfo.Controls.Add(Me.Label7)
        Me.SysInfo.Controls.Add(Me.username)
        Me.SysInfo.Controls.Add(Me.Label6)
        Me.SysInfo.Controls.Add(Me.ram)
        Me.SysInfo.Controls.Add(Me.Label5)
        Me.SysInfo.Controls.Add(Me.systype)
        Me.SysInfo.Controls.Add(Me.Label3)
        Me.SysInfo.Controls.Add(Me.processor)
        Me.SysInfo.Controls.Add(Me.wei)
        Me.SysInfo.Controls.Add(Me.os)
        Me.SysInfo.Controls.Add(Me.Label51)
        Me.SysInfo.Controls.Add(Me.Label2)
        Me.SysInfo.Controls.Add(Me.Label1)
        Me.SysInfo.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SysInfo.Location = New System.Drawing.Point(4, 26)
        Me.SysInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.SysInfo.Name = "SysInfo"
        Me.SysInfo.Size = New System.Drawing.Size(740, 538)
        Me.SysInfo.TabIndex = 3
        Me.SysInfo.Text = "System Information"
        Me.SysInfo.UseVisualStyleBackColor = True
        '
        'sfcscan
        '
        Me.sfcscan.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.sfcscan.FlatAppearance.BorderSize = 2
        Me.sfcscan.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.sfcscan.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.sfcscan.Location = New System.Drawing.Point(505, 425)
        Me.sfcscan.Name = "sfcscan"
        Me.sfcscan.Size = New System.Drawing.Size(203, 35)
        Me.sfcscan.TabIndex = 10
        Me.sfcscan.Text = "System FIle Checker Utility"
        Me.sfcscan.UseVisualStyleBackColor = True
        '
        'recovery
        '
        Me.recovery.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.recovery.FlatAppearance.BorderSize = 2
        Me.recovery.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.recovery.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.recovery.Location = New System.Drawing.Point(505, 355)
        Me.recovery.Name = "recovery"
        Me.recovery.Size = New System.Drawing.Size(203, 35)
        Me.recovery.TabIndex = 10
        Me.recovery.Text = "Advanced Recovery Options"
        Me.recovery.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(246, 77)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(27, 19)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "OS"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(246, 52)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(27, 19)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "OS"
        '
        'Compname
        '
        Me.Compname.AutoSize = True
        Me.Compname.Location = New System.Drawing.Point(246, 285)
        Me.Compname.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Compname.Name = "Compname"
        Me.Compname.Size = New System.Drawing.Size(27, 19)
        Me.Compname.TabIndex = 9
        Me.Compname.Text = "OS"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(22, 425)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(462, 51)
        Me.Label50.TabIndex = 8
        Me.Label50.Text = "Run sfc /scannow to replace your corrupted or modified system files with original " &
    "Microsoft default files, whenever you feel the need to do it."
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(22, 355)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(462, 49)
        Me.Label49.TabIndex = 8
        Me.Label49.Text = "If you feel the need to, you can open Advanced Recovery Options and use System Re" &
    "store or other recovery options."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(37, 281)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 19)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Computer Name"
        '
        'username
        '
        Me.username.AutoSize = True
        Me.username.Location = New System.Drawing.Point(246, 250)
        Me.username.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.username.Name = "username"
        Me.username.Size = New System.Drawing.Size(27, 19)
        Me.username.TabIndex = 7
        Me.username.Text = "OS"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(37, 247)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 19)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Username"
        '
        'ram
        '
        Me.ram.AutoSize = True
        Me.ram.Location = New System.Drawing.Point(246, 216)
        Me.ram.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ram.Name = "ram"
        Me.ram.Size = New System.Drawing.Size(27, 19)
        Me.ram.TabIndex = 5
        Me.ram.Text = "OS"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(37, 213)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 19)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Installed RAM"
        '
        'systype
        '
        Me.systype.AutoSize = True
        Me.systype.Location = New System.Drawing.Point(246, 181)
        Me.systype.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.systype.Name = "systype"
        Me.systype.Size = New System.Drawing.Size(27, 19)
        Me.systype.TabIndex = 3
        Me.systype.Text = "OS"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 178)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "System Type"
        '
        'processor
        '
        Me.processor.AutoSize = True
        Me.processor.Location = New System.Drawing.Point(246, 147)
        Me.processor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.processor.Name = "processor"
        Me.processor.Size = New System.Drawing.Size(27, 19)
        Me.processor.TabIndex = 1
        Me.processor.Text = "OS"
        '
        'wei
        '
        Me.wei.AutoSize = True
        Me.wei.Location = New System.Drawing.Point(246, 109)
        Me.wei.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.wei.Name = "wei"
        Me.wei.Size = New System.Drawing.Size(90, 19)
        Me.wei.TabIndex = 1
        Me.wei.Text = "Not Available"
        '
        'os
        '
        Me.os.AutoSize = True
        Me.os.Location = New System.Drawing.Point(246, 26)
        Me.os.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.os.Name = "os"
        Me.os.Size = New System.Drawing.Size(27, 19)
        Me.os.TabIndex = 1
        Me.os.Text = "OS"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(37, 109)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 19)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Rating"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(37, 143)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 19)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Processor"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 26)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Operating System"
        '
        'Taskbar1
        '
        Me.Taskbar1.Controls.Add(Me.GroupBox7)
        Me.Taskbar1.Controls.Add(Me.GroupBox6)
        Me.Taskbar1.Controls.Add(Me.GroupBox5)
        Me.Taskbar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Taskbar1.Location = New System.Drawing.Point(4, 26)
        Me.Taskbar1.Margin = New System.Windows.Forms.Padding(2)
        Me.Taskbar1.Name = "Taskbar1"
        Me.Taskbar1.Size = New System.Drawing.Size(740, 538)
        Me.Taskbar1.TabIndex = 6
        Me.Taskbar1.Text = "Taskbar"
        Me.Taskbar1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.val)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.delaytime)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.rightmargin)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.leftmargin)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.bottommargin)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.topmargin)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.minthumbnail)
        Me.GroupBox7.Controls.Add(Me.slide5)
        Me.GroupBox7.Controls.Add(Me.maxthumbnail)
        Me.GroupBox7.Controls.Add(Me.slide4)
        Me.GroupBox7.Controls.Add(Me.slide1)
        Me.GroupBox7.Controls.Add(Me.slide3)
        Me.GroupBox7.Controls.Add(Me.slide2)
        Me.GroupBox7.Controls.Add(Me.slide11)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 244)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Size = New System.Drawing.Size(721, 284)
        Me.GroupBox7.TabIndex = 34
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Taskbar Thumbnail"
        '
        'val
        '
        Me.val.BackColor = System.Drawing.Color.White
        Me.val.Location = New System.Drawing.Point(550, 247)
        Me.val.Margin = New System.Windows.Forms.Padding(2)
        Me.val.Name = "val"
        Me.val.ReadOnly = True
        Me.val.Size = New System.Drawing.Size(43, 25)
        Me.val.TabIndex = 57
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(9, 34)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 19)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "Min Thumbnail Size"
        '
        'delaytime
        '
        Me.delaytime.AutoSize = False
        Me.delaytime.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.delaytime.Location = New System.Drawing.Point(184, 249)
        Me.delaytime.Margin = New System.Windows.Forms.Padding(2)
        Me.delaytime.Maximum = 9999
        Me.delaytime.Minimum = 1
        Me.delaytime.Name = "delaytime"
        Me.delaytime.Size = New System.Drawing.Size(339, 26)
        Me.delaytime.TabIndex = 56
        Me.delaytime.TickStyle = System.Windows.Forms.TickStyle.None
        Me.delaytime.Value = 1
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.Button2.Location = New System.Drawing.Point(618, 105)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 64)
        Me.Button2.TabIndex = 54
        Me.Button2.Text = "Restore Defaults"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 105)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 19)
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Top Margin"
        '
        'rightmargin
        '
        Me.rightmargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rightmargin.Location = New System.Drawing.Point(184, 214)
        Me.rightmargin.Margin = New System.Windows.Forms.Padding(2)
        Me.rightmargin.Maximum = 250
        Me.rightmargin.Name = "rightmargin"
        Me.rightmargin.Size = New System.Drawing.Size(339, 50)
        Me.rightmargin.TabIndex = 46
        Me.rightmargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 140)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(103, 19)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Bottom Margin"
        '
        'leftmargin
        '
        Me.leftmargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.leftmargin.Location = New System.Drawing.Point(184, 178)
        Me.leftmargin.Margin = New System.Windows.Forms.Padding(2)
        Me.leftmargin.Maximum = 250
        Me.leftmargin.Name = "leftmargin"
        Me.leftmargin.Size = New System.Drawing.Size(339, 50)
        Me.leftmargin.TabIndex = 47
        Me.leftmargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(9, 71)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 19)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Max Thumbnail Size"
        '
        'bottommargin
        '
        Me.bottommargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.bottommargin.Location = New System.Drawing.Point(184, 141)
        Me.bottommargin.Margin = New System.Windows.Forms.Padding(2)
        Me.bottommargin.Maximum = 250
        Me.bottommargin.Name = "bottommargin"
        Me.bottommargin.Size = New System.Drawing.Size(339, 50)
        Me.bottommargin.TabIndex = 44
        Me.bottommargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 177)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 19)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "Left Margin"
        '
        'topmargin
        '
        Me.topmargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.topmargin.Location = New System.Drawing.Point(184, 105)
        Me.topmargin.Margin = New System.Windows.Forms.Padding(2)
        Me.topmargin.Maximum = 250
        Me.topmargin.Name = "topmargin"
        Me.topmargin.Size = New System.Drawing.Size(339, 50)
        Me.topmargin.TabIndex = 45
        Me.topmargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 211)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 19)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Right Margin"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 246)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 19)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Delay Time"
        '
        'minthumbnail
        '
        Me.minthumbnail.AutoSize = False
        Me.minthumbnail.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.minthumbnail.Location = New System.Drawing.Point(184, 31)
        Me.minthumbnail.Margin = New System.Windows.Forms.Padding(2)
        Me.minthumbnail.Maximum = 512
        Me.minthumbnail.Name = "minthumbnail"
        Me.minthumbnail.Size = New System.Drawing.Size(339, 32)
        Me.minthumbnail.TabIndex = 43
        Me.minthumbnail.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'slide5
        '
        Me.slide5.BackColor = System.Drawing.Color.White
        Me.slide5.Location = New System.Drawing.Point(550, 210)
        Me.slide5.Margin = New System.Windows.Forms.Padding(2)
        Me.slide5.Name = "slide5"
        Me.slide5.ReadOnly = True
        Me.slide5.Size = New System.Drawing.Size(43, 25)
        Me.slide5.TabIndex = 50
        '
        'maxthumbnail
        '
        Me.maxthumbnail.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.maxthumbnail.Location = New System.Drawing.Point(184, 69)
        Me.maxthumbnail.Margin = New System.Windows.Forms.Padding(2)
        Me.maxthumbnail.Maximum = 512
        Me.maxthumbnail.Name = "maxthumbnail"
        Me.maxthumbnail.Size = New System.Drawing.Size(339, 50)
        Me.maxthumbnail.TabIndex = 42
        Me.maxthumbnail.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'slide4
        '
        Me.slide4.BackColor = System.Drawing.Color.White
        Me.slide4.Location = New System.Drawing.Point(550, 174)
        Me.slide4.Margin = New System.Windows.Forms.Padding(2)
        Me.slide4.Name = "slide4"
        Me.slide4.ReadOnly = True
        Me.slide4.Size = New System.Drawing.Size(43, 25)
        Me.slide4.TabIndex = 49
        '
        'slide1
        '
        Me.slide1.BackColor = System.Drawing.Color.White
        Me.slide1.Location = New System.Drawing.Point(550, 26)
        Me.slide1.Margin = New System.Windows.Forms.Padding(2)
        Me.slide1.Name = "slide1"
        Me.slide1.ReadOnly = True
        Me.slide1.Size = New System.Drawing.Size(43, 25)
        Me.slide1.TabIndex = 48
        '
        'slide3
        '
        Me.slide3.BackColor = System.Drawing.Color.White
        Me.slide3.Location = New System.Drawing.Point(550, 134)
        Me.slide3.Margin = New System.Windows.Forms.Padding(2)
        Me.slide3.Name = "slide3"
        Me.slide3.ReadOnly = True
        Me.slide3.Size = New System.Drawing.Size(43, 25)
        Me.slide3.TabIndex = 51
        '
        'slide2
        '
        Me.slide2.BackColor = System.Drawing.Color.White
        Me.slide2.Location = New System.Drawing.Point(550, 98)
        Me.slide2.Margin = New System.Windows.Forms.Padding(2)
        Me.slide2.Name = "slide2"
        Me.slide2.ReadOnly = True
        Me.slide2.Size = New System.Drawing.Size(43, 25)
        Me.slide2.TabIndex = 52
        '
        'slide11
        '
        Me.slide11.BackColor = System.Drawing.Color.White
        Me.slide11.Location = New System.Drawing.Point(550, 63)
        Me.slide11.Margin = New System.Windows.Forms.Padding(2)
        Me.slide11.Name = "slide11"
        Me.slide11.ReadOnly = True
        Me.slide11.Size = New System.Drawing.Size(43, 25)
        Me.slide11.TabIndex = 53
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Taskbar)
        Me.GroupBox6.Controls.Add(Me.space)
        Me.GroupBox6.Controls.Add(Me.clock)
        Me.GroupBox6.Controls.Add(Me.taskbuttons)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 160)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(721, 79)
        Me.GroupBox6.TabIndex = 33
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Quick Actions (No need of clicking 'Apply')"
        '
        'Taskbar
        '
        Me.Taskbar.AutoSize = True
        Me.Taskbar.BackColor = System.Drawing.Color.Transparent
        Me.Taskbar.ForeColor = System.Drawing.Color.Black
        Me.Taskbar.Location = New System.Drawing.Point(12, 24)
        Me.Taskbar.Name = "Taskbar"
        Me.Taskbar.Size = New System.Drawing.Size(128, 23)
        Me.Taskbar.TabIndex = 23
        Me.Taskbar.Text = "Remove Taskbar"
        Me.ToolTip12.SetToolTip(Me.Taskbar, "This will remove taskbar temporarily.")
        Me.Taskbar.UseVisualStyleBackColor = False
        '
        'space
        '
        Me.space.AutoSize = True
        Me.space.BackColor = System.Drawing.Color.Transparent
        Me.space.Location = New System.Drawing.Point(12, 46)
        Me.space.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.space.Name = "space"
        Me.space.Size = New System.Drawing.Size(285, 23)
        Me.space.TabIndex = 29
        Me.space.Text = "Show Clock In Middle Of Notification Area"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
