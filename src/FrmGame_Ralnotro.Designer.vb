Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LbTitle = New System.Windows.Forms.Label()
        Me.CkbPrintTicket = New System.Windows.Forms.CheckBox()
        Me.CkbAC = New System.Windows.Forms.CheckBox()
        Me.CkbNoAnimation = New System.Windows.Forms.CheckBox()
        Me.LbPhone = New System.Windows.Forms.Label()
        Me.LbDate = New System.Windows.Forms.Label()
        Me.LbAgentId = New System.Windows.Forms.Label()
        Me.LbTime = New System.Windows.Forms.Label()
        Me.PbLogo = New System.Windows.Forms.PictureBox()
        Me.LbGameTimeLabel = New System.Windows.Forms.Label()
        Me.LbTimeLeftLabel = New System.Windows.Forms.Label()
        Me.LbGameTime = New System.Windows.Forms.Label()
        Me.LbTimeLeft = New System.Windows.Forms.Label()
        Me.LbAgentIdLabel = New System.Windows.Forms.Label()
        Me.LbAgentName = New System.Windows.Forms.Label()
        Me.LbWinRs = New System.Windows.Forms.Label()
        Me.Lbresulttm = New System.Windows.Forms.Label()
        Me.PbStoneDoor = New System.Windows.Forms.PictureBox()
        Me.PnlStoneMsgPanel = New System.Windows.Forms.Panel()
        Me.LbStoneMsg1 = New System.Windows.Forms.Label()
        Me.LbStoneMsg2 = New System.Windows.Forms.Label()
        Me.BtnStone = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.BtnCancelReceipt = New System.Windows.Forms.Button()
        Me.BtnLastReceipt = New System.Windows.Forms.Button()
        Me.PnlResultPanelContainer = New System.Windows.Forms.Panel()
        Me.PnlResultPanel = New System.Windows.Forms.Panel()
        Me.LbResultTime1 = New System.Windows.Forms.Label()
        Me.TbResult1 = New System.Windows.Forms.TextBox()
        Me.LbResultTime2 = New System.Windows.Forms.Label()
        Me.TbResult2 = New System.Windows.Forms.TextBox()
        Me.LbResultTime3 = New System.Windows.Forms.Label()
        Me.TbResult3 = New System.Windows.Forms.TextBox()
        Me.LbResultTime4 = New System.Windows.Forms.Label()
        Me.TbResult4 = New System.Windows.Forms.TextBox()
        Me.LbResultTime5 = New System.Windows.Forms.Label()
        Me.TbResult5 = New System.Windows.Forms.TextBox()
        Me.LbResultTime6 = New System.Windows.Forms.Label()
        Me.TbResult6 = New System.Windows.Forms.TextBox()
        Me.LbResultTime7 = New System.Windows.Forms.Label()
        Me.TbResult7 = New System.Windows.Forms.TextBox()
        Me.LbResultTime8 = New System.Windows.Forms.Label()
        Me.TbResult8 = New System.Windows.Forms.TextBox()
        Me.LbResultTime9 = New System.Windows.Forms.Label()
        Me.TbResult9 = New System.Windows.Forms.TextBox()
        Me.LbResultTime10 = New System.Windows.Forms.Label()
        Me.TbResult10 = New System.Windows.Forms.TextBox()
        Me.LbResultTime11 = New System.Windows.Forms.Label()
        Me.TbResult11 = New System.Windows.Forms.TextBox()
        Me.LbResultTime12 = New System.Windows.Forms.Label()
        Me.TbResult12 = New System.Windows.Forms.TextBox()
        Me.LbResultTime13 = New System.Windows.Forms.Label()
        Me.TbResult13 = New System.Windows.Forms.TextBox()
        Me.LbResultTime14 = New System.Windows.Forms.Label()
        Me.TbResult14 = New System.Windows.Forms.TextBox()
        Me.LbResultTime15 = New System.Windows.Forms.Label()
        Me.TbResult15 = New System.Windows.Forms.TextBox()
        Me.LbResultTime16 = New System.Windows.Forms.Label()
        Me.TbResult16 = New System.Windows.Forms.TextBox()
        Me.LbResultTime17 = New System.Windows.Forms.Label()
        Me.TbResult17 = New System.Windows.Forms.TextBox()
        Me.LbResultTime18 = New System.Windows.Forms.Label()
        Me.TbResult18 = New System.Windows.Forms.TextBox()
        Me.LbResultTime19 = New System.Windows.Forms.Label()
        Me.TbResult19 = New System.Windows.Forms.TextBox()
        Me.LbResultTime20 = New System.Windows.Forms.Label()
        Me.TbResult20 = New System.Windows.Forms.TextBox()
        Me.LbResultTime21 = New System.Windows.Forms.Label()
        Me.TbResult21 = New System.Windows.Forms.TextBox()
        Me.LbResultTime22 = New System.Windows.Forms.Label()
        Me.TbResult22 = New System.Windows.Forms.TextBox()
        Me.LbResultTime23 = New System.Windows.Forms.Label()
        Me.TbResult23 = New System.Windows.Forms.TextBox()
        Me.LbResultTime24 = New System.Windows.Forms.Label()
        Me.TbResult24 = New System.Windows.Forms.TextBox()
        Me.LbResultTime25 = New System.Windows.Forms.Label()
        Me.TbResult25 = New System.Windows.Forms.TextBox()
        Me.LbResultTime26 = New System.Windows.Forms.Label()
        Me.TbResult26 = New System.Windows.Forms.TextBox()
        Me.LbResultTime27 = New System.Windows.Forms.Label()
        Me.TbResult27 = New System.Windows.Forms.TextBox()
        Me.LbResultTime28 = New System.Windows.Forms.Label()
        Me.TbResult28 = New System.Windows.Forms.TextBox()
        Me.LbResultTime29 = New System.Windows.Forms.Label()
        Me.TbResult29 = New System.Windows.Forms.TextBox()
        Me.LbResultTime30 = New System.Windows.Forms.Label()
        Me.TbResult30 = New System.Windows.Forms.TextBox()
        Me.LbResultTime31 = New System.Windows.Forms.Label()
        Me.TbResult31 = New System.Windows.Forms.TextBox()
        Me.LbResultTime32 = New System.Windows.Forms.Label()
        Me.TbResult32 = New System.Windows.Forms.TextBox()
        Me.LbResultTime33 = New System.Windows.Forms.Label()
        Me.TbResult33 = New System.Windows.Forms.TextBox()
        Me.LbResultTime34 = New System.Windows.Forms.Label()
        Me.TbResult34 = New System.Windows.Forms.TextBox()
        Me.LbResultTime35 = New System.Windows.Forms.Label()
        Me.TbResult35 = New System.Windows.Forms.TextBox()
        Me.LbResultTime36 = New System.Windows.Forms.Label()
        Me.TbResult36 = New System.Windows.Forms.TextBox()
        Me.LbResultTime37 = New System.Windows.Forms.Label()
        Me.TbResult37 = New System.Windows.Forms.TextBox()
        Me.LbResultTime38 = New System.Windows.Forms.Label()
        Me.TbResult38 = New System.Windows.Forms.TextBox()
        Me.LbResultTime39 = New System.Windows.Forms.Label()
        Me.TbResult39 = New System.Windows.Forms.TextBox()
        Me.LbResultTime40 = New System.Windows.Forms.Label()
        Me.TbResult40 = New System.Windows.Forms.TextBox()
        Me.LbResultTime41 = New System.Windows.Forms.Label()
        Me.TbResult41 = New System.Windows.Forms.TextBox()
        Me.LbResultTime42 = New System.Windows.Forms.Label()
        Me.TbResult42 = New System.Windows.Forms.TextBox()
        Me.LbResultTime43 = New System.Windows.Forms.Label()
        Me.TbResult43 = New System.Windows.Forms.TextBox()
        Me.LbResultTime44 = New System.Windows.Forms.Label()
        Me.TbResult44 = New System.Windows.Forms.TextBox()
        Me.LbResultTime45 = New System.Windows.Forms.Label()
        Me.TbResult45 = New System.Windows.Forms.TextBox()
        Me.LbResultTime46 = New System.Windows.Forms.Label()
        Me.TbResult46 = New System.Windows.Forms.TextBox()
        Me.LbResultTime47 = New System.Windows.Forms.Label()
        Me.TbResult47 = New System.Windows.Forms.TextBox()
        Me.LbResultTime48 = New System.Windows.Forms.Label()
        Me.TbResult48 = New System.Windows.Forms.TextBox()
        Me.LbResultTime49 = New System.Windows.Forms.Label()
        Me.TbResult49 = New System.Windows.Forms.TextBox()
        Me.LbResultTime50 = New System.Windows.Forms.Label()
        Me.TbResult50 = New System.Windows.Forms.TextBox()
        Me.LbResultTime51 = New System.Windows.Forms.Label()
        Me.TbResult51 = New System.Windows.Forms.TextBox()
        Me.LbResultTime52 = New System.Windows.Forms.Label()
        Me.TbResult52 = New System.Windows.Forms.TextBox()
        Me.LbResultTime53 = New System.Windows.Forms.Label()
        Me.TbResult53 = New System.Windows.Forms.TextBox()
        Me.LbResultTime54 = New System.Windows.Forms.Label()
        Me.TbResult54 = New System.Windows.Forms.TextBox()
        Me.LbResultTime55 = New System.Windows.Forms.Label()
        Me.TbResult55 = New System.Windows.Forms.TextBox()
        Me.LbResultTime56 = New System.Windows.Forms.Label()
        Me.TbResult56 = New System.Windows.Forms.TextBox()
        Me.LbResultTime57 = New System.Windows.Forms.Label()
        Me.TbResult57 = New System.Windows.Forms.TextBox()
        Me.LbResultTime58 = New System.Windows.Forms.Label()
        Me.TbResult58 = New System.Windows.Forms.TextBox()
        Me.LbResultTime59 = New System.Windows.Forms.Label()
        Me.TbResult59 = New System.Windows.Forms.TextBox()
        Me.LbResultTime60 = New System.Windows.Forms.Label()
        Me.TbResult60 = New System.Windows.Forms.TextBox()
        Me.LbResultTime61 = New System.Windows.Forms.Label()
        Me.TbResult61 = New System.Windows.Forms.TextBox()
        Me.LbResultTime62 = New System.Windows.Forms.Label()
        Me.TbResult62 = New System.Windows.Forms.TextBox()
        Me.LbResultTime63 = New System.Windows.Forms.Label()
        Me.TbResult63 = New System.Windows.Forms.TextBox()
        Me.LbResultTime64 = New System.Windows.Forms.Label()
        Me.TbResult64 = New System.Windows.Forms.TextBox()
        Me.LbResultTime65 = New System.Windows.Forms.Label()
        Me.TbResult65 = New System.Windows.Forms.TextBox()
        Me.LbResultTime66 = New System.Windows.Forms.Label()
        Me.TbResult66 = New System.Windows.Forms.TextBox()
        Me.LbResultTime67 = New System.Windows.Forms.Label()
        Me.TbResult67 = New System.Windows.Forms.TextBox()
        Me.LbResultTime68 = New System.Windows.Forms.Label()
        Me.TbResult68 = New System.Windows.Forms.TextBox()
        Me.LbResultTime69 = New System.Windows.Forms.Label()
        Me.TbResult69 = New System.Windows.Forms.TextBox()
        Me.LbResultTime70 = New System.Windows.Forms.Label()
        Me.TbResult70 = New System.Windows.Forms.TextBox()
        Me.LbResultTime71 = New System.Windows.Forms.Label()
        Me.TbResult71 = New System.Windows.Forms.TextBox()
        Me.LbResultTime72 = New System.Windows.Forms.Label()
        Me.TbResult72 = New System.Windows.Forms.TextBox()
        Me.LbResultTime73 = New System.Windows.Forms.Label()
        Me.TbResult73 = New System.Windows.Forms.TextBox()
        Me.LbResultTime74 = New System.Windows.Forms.Label()
        Me.TbResult74 = New System.Windows.Forms.TextBox()
        Me.LbResultTime75 = New System.Windows.Forms.Label()
        Me.TbResult75 = New System.Windows.Forms.TextBox()
        Me.LbResultTime76 = New System.Windows.Forms.Label()
        Me.TbResult76 = New System.Windows.Forms.TextBox()
        Me.LbResultTime77 = New System.Windows.Forms.Label()
        Me.TbResult77 = New System.Windows.Forms.TextBox()
        Me.LbResultTime78 = New System.Windows.Forms.Label()
        Me.TbResult78 = New System.Windows.Forms.TextBox()
        Me.LbResultTime79 = New System.Windows.Forms.Label()
        Me.TbResult79 = New System.Windows.Forms.TextBox()
        Me.LbResultTime80 = New System.Windows.Forms.Label()
        Me.TbResult80 = New System.Windows.Forms.TextBox()
        Me.LbResultTime81 = New System.Windows.Forms.Label()
        Me.TbResult81 = New System.Windows.Forms.TextBox()
        Me.LbResultTime82 = New System.Windows.Forms.Label()
        Me.TbResult82 = New System.Windows.Forms.TextBox()
        Me.LbResultTime83 = New System.Windows.Forms.Label()
        Me.TbResult83 = New System.Windows.Forms.TextBox()
        Me.LbResultTime84 = New System.Windows.Forms.Label()
        Me.TbResult84 = New System.Windows.Forms.TextBox()
        Me.LbResultTime85 = New System.Windows.Forms.Label()
        Me.TbResult85 = New System.Windows.Forms.TextBox()
        Me.LbResultTime86 = New System.Windows.Forms.Label()
        Me.TbResult86 = New System.Windows.Forms.TextBox()
        Me.LbResultTime87 = New System.Windows.Forms.Label()
        Me.TbResult87 = New System.Windows.Forms.TextBox()
        Me.LbResultTime88 = New System.Windows.Forms.Label()
        Me.TbResult88 = New System.Windows.Forms.TextBox()
        Me.LbResultTime89 = New System.Windows.Forms.Label()
        Me.TbResult89 = New System.Windows.Forms.TextBox()
        Me.LbResultTime90 = New System.Windows.Forms.Label()
        Me.TbResult90 = New System.Windows.Forms.TextBox()
        Me.LbResultTime91 = New System.Windows.Forms.Label()
        Me.TbResult91 = New System.Windows.Forms.TextBox()
        Me.LbResultTime92 = New System.Windows.Forms.Label()
        Me.TbResult92 = New System.Windows.Forms.TextBox()
        Me.LbResultTime93 = New System.Windows.Forms.Label()
        Me.TbResult93 = New System.Windows.Forms.TextBox()
        Me.LbResultTime94 = New System.Windows.Forms.Label()
        Me.TbResult94 = New System.Windows.Forms.TextBox()
        Me.LbResultTime95 = New System.Windows.Forms.Label()
        Me.TbResult95 = New System.Windows.Forms.TextBox()
        Me.LbResultTime96 = New System.Windows.Forms.Label()
        Me.TbResult96 = New System.Windows.Forms.TextBox()
        Me.LbResultTime97 = New System.Windows.Forms.Label()
        Me.TbResult97 = New System.Windows.Forms.TextBox()
        Me.LbResultTime98 = New System.Windows.Forms.Label()
        Me.TbResult98 = New System.Windows.Forms.TextBox()
        Me.LbResultTime99 = New System.Windows.Forms.Label()
        Me.TbResult99 = New System.Windows.Forms.TextBox()
        Me.LbResultTime100 = New System.Windows.Forms.Label()
        Me.TbResult100 = New System.Windows.Forms.TextBox()
        Me.LbResultTime101 = New System.Windows.Forms.Label()
        Me.TbResult101 = New System.Windows.Forms.TextBox()
        Me.LbResultTime102 = New System.Windows.Forms.Label()
        Me.TbResult102 = New System.Windows.Forms.TextBox()
        Me.LbResultTime103 = New System.Windows.Forms.Label()
        Me.TbResult103 = New System.Windows.Forms.TextBox()
        Me.LbResultTime104 = New System.Windows.Forms.Label()
        Me.TbResult104 = New System.Windows.Forms.TextBox()
        Me.LbResultTime105 = New System.Windows.Forms.Label()
        Me.TbResult105 = New System.Windows.Forms.TextBox()
        Me.LbResultTime106 = New System.Windows.Forms.Label()
        Me.TbResult106 = New System.Windows.Forms.TextBox()
        Me.LbResultTime107 = New System.Windows.Forms.Label()
        Me.TbResult107 = New System.Windows.Forms.TextBox()
        Me.LbResultTime108 = New System.Windows.Forms.Label()
        Me.TbResult108 = New System.Windows.Forms.TextBox()
        Me.LbResultTime109 = New System.Windows.Forms.Label()
        Me.TbResult109 = New System.Windows.Forms.TextBox()
        Me.LbResultTime110 = New System.Windows.Forms.Label()
        Me.TbResult110 = New System.Windows.Forms.TextBox()
        Me.LbResultTime111 = New System.Windows.Forms.Label()
        Me.TbResult111 = New System.Windows.Forms.TextBox()
        Me.LbResultTime112 = New System.Windows.Forms.Label()
        Me.TbResult112 = New System.Windows.Forms.TextBox()
        Me.LbResultTime113 = New System.Windows.Forms.Label()
        Me.TbResult113 = New System.Windows.Forms.TextBox()
        Me.LbResultTime114 = New System.Windows.Forms.Label()
        Me.TbResult114 = New System.Windows.Forms.TextBox()
        Me.LbResultTime115 = New System.Windows.Forms.Label()
        Me.TbResult115 = New System.Windows.Forms.TextBox()
        Me.LbResultTime116 = New System.Windows.Forms.Label()
        Me.TbResult116 = New System.Windows.Forms.TextBox()
        Me.LbResultTime117 = New System.Windows.Forms.Label()
        Me.TbResult117 = New System.Windows.Forms.TextBox()
        Me.LbResultTime118 = New System.Windows.Forms.Label()
        Me.TbResult118 = New System.Windows.Forms.TextBox()
        Me.LbResultTime119 = New System.Windows.Forms.Label()
        Me.TbResult119 = New System.Windows.Forms.TextBox()
        Me.LbResultTime120 = New System.Windows.Forms.Label()
        Me.TbResult120 = New System.Windows.Forms.TextBox()
        Me.LbResultTime121 = New System.Windows.Forms.Label()
        Me.TbResult121 = New System.Windows.Forms.TextBox()
        Me.LbResultTime122 = New System.Windows.Forms.Label()
        Me.TbResult122 = New System.Windows.Forms.TextBox()
        Me.LbResultTime123 = New System.Windows.Forms.Label()
        Me.TbResult123 = New System.Windows.Forms.TextBox()
        Me.LbResultTime124 = New System.Windows.Forms.Label()
        Me.TbResult124 = New System.Windows.Forms.TextBox()
        Me.LbResultTime125 = New System.Windows.Forms.Label()
        Me.TbResult125 = New System.Windows.Forms.TextBox()
        Me.LbResultTime126 = New System.Windows.Forms.Label()
        Me.TbResult126 = New System.Windows.Forms.TextBox()
        Me.LbResultTime127 = New System.Windows.Forms.Label()
        Me.TbResult127 = New System.Windows.Forms.TextBox()
        Me.LbResultTime128 = New System.Windows.Forms.Label()
        Me.TbResult128 = New System.Windows.Forms.TextBox()
        Me.LbResultTime129 = New System.Windows.Forms.Label()
        Me.TbResult129 = New System.Windows.Forms.TextBox()
        Me.LbResultTime130 = New System.Windows.Forms.Label()
        Me.TbResult130 = New System.Windows.Forms.TextBox()
        Me.LbResultTime131 = New System.Windows.Forms.Label()
        Me.TbResult131 = New System.Windows.Forms.TextBox()
        Me.LbResultTime132 = New System.Windows.Forms.Label()
        Me.TbResult132 = New System.Windows.Forms.TextBox()
        Me.LbResultTime133 = New System.Windows.Forms.Label()
        Me.TbResult133 = New System.Windows.Forms.TextBox()
        Me.LbResultTime134 = New System.Windows.Forms.Label()
        Me.TbResult134 = New System.Windows.Forms.TextBox()
        Me.LbResultTime135 = New System.Windows.Forms.Label()
        Me.TbResult135 = New System.Windows.Forms.TextBox()
        Me.LbResultTime136 = New System.Windows.Forms.Label()
        Me.TbResult136 = New System.Windows.Forms.TextBox()
        Me.LbResultTime137 = New System.Windows.Forms.Label()
        Me.TbResult137 = New System.Windows.Forms.TextBox()
        Me.LbResultTime138 = New System.Windows.Forms.Label()
        Me.TbResult138 = New System.Windows.Forms.TextBox()
        Me.LbResultTime139 = New System.Windows.Forms.Label()
        Me.TbResult139 = New System.Windows.Forms.TextBox()
        Me.LbResultTime140 = New System.Windows.Forms.Label()
        Me.TbResult140 = New System.Windows.Forms.TextBox()
        Me.LbResultTime141 = New System.Windows.Forms.Label()
        Me.TbResult141 = New System.Windows.Forms.TextBox()
        Me.LbResultTime142 = New System.Windows.Forms.Label()
        Me.TbResult142 = New System.Windows.Forms.TextBox()
        Me.LbResultTime143 = New System.Windows.Forms.Label()
        Me.TbResult143 = New System.Windows.Forms.TextBox()
        Me.LbResultTime144 = New System.Windows.Forms.Label()
        Me.TbResult144 = New System.Windows.Forms.TextBox()
        Me.LbResultTime145 = New System.Windows.Forms.Label()
        Me.TbResult145 = New System.Windows.Forms.TextBox()
        Me.LbResultTime146 = New System.Windows.Forms.Label()
        Me.TbResult146 = New System.Windows.Forms.TextBox()
        Me.LbResultTime147 = New System.Windows.Forms.Label()
        Me.TbResult147 = New System.Windows.Forms.TextBox()
        Me.LbResultTime148 = New System.Windows.Forms.Label()
        Me.TbResult148 = New System.Windows.Forms.TextBox()
        Me.LbResultTime149 = New System.Windows.Forms.Label()
        Me.TbResult149 = New System.Windows.Forms.TextBox()
        Me.LbResultTime150 = New System.Windows.Forms.Label()
        Me.TbResult150 = New System.Windows.Forms.TextBox()
        Me.PnlMainGrid = New System.Windows.Forms.Panel()
        Me.Tb00 = New System.Windows.Forms.TextBox()
        Me.Lb00 = New System.Windows.Forms.Label()
        Me.Lb01 = New System.Windows.Forms.Label()
        Me.Lb02 = New System.Windows.Forms.Label()
        Me.Lb03 = New System.Windows.Forms.Label()
        Me.Lb04 = New System.Windows.Forms.Label()
        Me.Lb05 = New System.Windows.Forms.Label()
        Me.Lb06 = New System.Windows.Forms.Label()
        Me.Lb07 = New System.Windows.Forms.Label()
        Me.Lb08 = New System.Windows.Forms.Label()
        Me.Lb09 = New System.Windows.Forms.Label()
        Me.Lb10 = New System.Windows.Forms.Label()
        Me.Lb11 = New System.Windows.Forms.Label()
        Me.Lb12 = New System.Windows.Forms.Label()
        Me.Lb13 = New System.Windows.Forms.Label()
        Me.Lb14 = New System.Windows.Forms.Label()
        Me.Lb15 = New System.Windows.Forms.Label()
        Me.Lb16 = New System.Windows.Forms.Label()
        Me.Lb17 = New System.Windows.Forms.Label()
        Me.Lb18 = New System.Windows.Forms.Label()
        Me.Lb19 = New System.Windows.Forms.Label()
        Me.Lb20 = New System.Windows.Forms.Label()
        Me.Lb21 = New System.Windows.Forms.Label()
        Me.Lb22 = New System.Windows.Forms.Label()
        Me.Lb23 = New System.Windows.Forms.Label()
        Me.Lb24 = New System.Windows.Forms.Label()
        Me.Lb25 = New System.Windows.Forms.Label()
        Me.Lb26 = New System.Windows.Forms.Label()
        Me.Lb27 = New System.Windows.Forms.Label()
        Me.Lb28 = New System.Windows.Forms.Label()
        Me.Lb29 = New System.Windows.Forms.Label()
        Me.Lb30 = New System.Windows.Forms.Label()
        Me.Lb31 = New System.Windows.Forms.Label()
        Me.Lb32 = New System.Windows.Forms.Label()
        Me.Lb33 = New System.Windows.Forms.Label()
        Me.Lb34 = New System.Windows.Forms.Label()
        Me.Lb35 = New System.Windows.Forms.Label()
        Me.Lb36 = New System.Windows.Forms.Label()
        Me.Lb37 = New System.Windows.Forms.Label()
        Me.Lb38 = New System.Windows.Forms.Label()
        Me.Lb39 = New System.Windows.Forms.Label()
        Me.Lb40 = New System.Windows.Forms.Label()
        Me.Lb41 = New System.Windows.Forms.Label()
        Me.Lb42 = New System.Windows.Forms.Label()
        Me.Lb43 = New System.Windows.Forms.Label()
        Me.Lb44 = New System.Windows.Forms.Label()
        Me.Lb45 = New System.Windows.Forms.Label()
        Me.Lb46 = New System.Windows.Forms.Label()
        Me.Lb47 = New System.Windows.Forms.Label()
        Me.Lb48 = New System.Windows.Forms.Label()
        Me.Lb49 = New System.Windows.Forms.Label()
        Me.Lb50 = New System.Windows.Forms.Label()
        Me.Lb51 = New System.Windows.Forms.Label()
        Me.Lb52 = New System.Windows.Forms.Label()
        Me.Lb53 = New System.Windows.Forms.Label()
        Me.Lb54 = New System.Windows.Forms.Label()
        Me.Lb55 = New System.Windows.Forms.Label()
        Me.Lb56 = New System.Windows.Forms.Label()
        Me.Lb57 = New System.Windows.Forms.Label()
        Me.Lb58 = New System.Windows.Forms.Label()
        Me.Lb59 = New System.Windows.Forms.Label()
        Me.Lb60 = New System.Windows.Forms.Label()
        Me.Lb61 = New System.Windows.Forms.Label()
        Me.Lb62 = New System.Windows.Forms.Label()
        Me.Lb63 = New System.Windows.Forms.Label()
        Me.Lb64 = New System.Windows.Forms.Label()
        Me.Lb65 = New System.Windows.Forms.Label()
        Me.Lb66 = New System.Windows.Forms.Label()
        Me.Lb67 = New System.Windows.Forms.Label()
        Me.Lb68 = New System.Windows.Forms.Label()
        Me.Lb69 = New System.Windows.Forms.Label()
        Me.Lb70 = New System.Windows.Forms.Label()
        Me.Lb71 = New System.Windows.Forms.Label()
        Me.Lb72 = New System.Windows.Forms.Label()
        Me.Lb73 = New System.Windows.Forms.Label()
        Me.Lb74 = New System.Windows.Forms.Label()
        Me.Lb75 = New System.Windows.Forms.Label()
        Me.Lb76 = New System.Windows.Forms.Label()
        Me.Lb77 = New System.Windows.Forms.Label()
        Me.Lb78 = New System.Windows.Forms.Label()
        Me.Lb79 = New System.Windows.Forms.Label()
        Me.Lb80 = New System.Windows.Forms.Label()
        Me.Lb81 = New System.Windows.Forms.Label()
        Me.Lb82 = New System.Windows.Forms.Label()
        Me.Lb83 = New System.Windows.Forms.Label()
        Me.Lb84 = New System.Windows.Forms.Label()
        Me.Lb85 = New System.Windows.Forms.Label()
        Me.Lb86 = New System.Windows.Forms.Label()
        Me.Lb87 = New System.Windows.Forms.Label()
        Me.Lb88 = New System.Windows.Forms.Label()
        Me.Lb89 = New System.Windows.Forms.Label()
        Me.Lb90 = New System.Windows.Forms.Label()
        Me.Lb91 = New System.Windows.Forms.Label()
        Me.Lb92 = New System.Windows.Forms.Label()
        Me.Lb93 = New System.Windows.Forms.Label()
        Me.Lb94 = New System.Windows.Forms.Label()
        Me.Lb95 = New System.Windows.Forms.Label()
        Me.Lb96 = New System.Windows.Forms.Label()
        Me.Lb97 = New System.Windows.Forms.Label()
        Me.Lb98 = New System.Windows.Forms.Label()
        Me.Lb99 = New System.Windows.Forms.Label()
        Me.Lb0009 = New System.Windows.Forms.Label()
        Me.Lb1019 = New System.Windows.Forms.Label()
        Me.Lb2029 = New System.Windows.Forms.Label()
        Me.Lb3039 = New System.Windows.Forms.Label()
        Me.Lb4049 = New System.Windows.Forms.Label()
        Me.Lb5059 = New System.Windows.Forms.Label()
        Me.Lb6069 = New System.Windows.Forms.Label()
        Me.Lb7079 = New System.Windows.Forms.Label()
        Me.Lb8089 = New System.Windows.Forms.Label()
        Me.Lb9099 = New System.Windows.Forms.Label()
        Me.LbAllBLabel = New System.Windows.Forms.Label()
        Me.LbAllB1 = New System.Windows.Forms.Label()
        Me.LbAllB2 = New System.Windows.Forms.Label()
        Me.LbAllB3 = New System.Windows.Forms.Label()
        Me.LbAllB4 = New System.Windows.Forms.Label()
        Me.LbAllB5 = New System.Windows.Forms.Label()
        Me.LbAllB6 = New System.Windows.Forms.Label()
        Me.LbAllB7 = New System.Windows.Forms.Label()
        Me.LbAllB8 = New System.Windows.Forms.Label()
        Me.LbAllB9 = New System.Windows.Forms.Label()
        Me.LbAllCLabel = New System.Windows.Forms.Label()
        Me.LbAllC1 = New System.Windows.Forms.Label()
        Me.LbAllC2 = New System.Windows.Forms.Label()
        Me.LbAllC3 = New System.Windows.Forms.Label()
        Me.LbAllC4 = New System.Windows.Forms.Label()
        Me.LbAllC5 = New System.Windows.Forms.Label()
        Me.LbAllC6 = New System.Windows.Forms.Label()
        Me.LbAllC7 = New System.Windows.Forms.Label()
        Me.LbAllC8 = New System.Windows.Forms.Label()
        Me.LbAllC9 = New System.Windows.Forms.Label()
        Me.Tb01 = New System.Windows.Forms.TextBox()
        Me.Tb02 = New System.Windows.Forms.TextBox()
        Me.Tb03 = New System.Windows.Forms.TextBox()
        Me.Tb04 = New System.Windows.Forms.TextBox()
        Me.Tb05 = New System.Windows.Forms.TextBox()
        Me.Tb06 = New System.Windows.Forms.TextBox()
        Me.Tb07 = New System.Windows.Forms.TextBox()
        Me.Tb08 = New System.Windows.Forms.TextBox()
        Me.Tb09 = New System.Windows.Forms.TextBox()
        Me.Tb10 = New System.Windows.Forms.TextBox()
        Me.Tb11 = New System.Windows.Forms.TextBox()
        Me.Tb12 = New System.Windows.Forms.TextBox()
        Me.Tb13 = New System.Windows.Forms.TextBox()
        Me.Tb14 = New System.Windows.Forms.TextBox()
        Me.Tb15 = New System.Windows.Forms.TextBox()
        Me.Tb16 = New System.Windows.Forms.TextBox()
        Me.Tb17 = New System.Windows.Forms.TextBox()
        Me.Tb18 = New System.Windows.Forms.TextBox()
        Me.Tb19 = New System.Windows.Forms.TextBox()
        Me.Tb20 = New System.Windows.Forms.TextBox()
        Me.Tb21 = New System.Windows.Forms.TextBox()
        Me.Tb22 = New System.Windows.Forms.TextBox()
        Me.Tb23 = New System.Windows.Forms.TextBox()
        Me.Tb24 = New System.Windows.Forms.TextBox()
        Me.Tb25 = New System.Windows.Forms.TextBox()
        Me.Tb26 = New System.Windows.Forms.TextBox()
        Me.Tb27 = New System.Windows.Forms.TextBox()
        Me.Tb28 = New System.Windows.Forms.TextBox()
        Me.Tb29 = New System.Windows.Forms.TextBox()
        Me.Tb30 = New System.Windows.Forms.TextBox()
        Me.Tb31 = New System.Windows.Forms.TextBox()
        Me.Tb32 = New System.Windows.Forms.TextBox()
        Me.Tb33 = New System.Windows.Forms.TextBox()
        Me.Tb34 = New System.Windows.Forms.TextBox()
        Me.Tb35 = New System.Windows.Forms.TextBox()
        Me.Tb36 = New System.Windows.Forms.TextBox()
        Me.Tb37 = New System.Windows.Forms.TextBox()
        Me.Tb38 = New System.Windows.Forms.TextBox()
        Me.Tb39 = New System.Windows.Forms.TextBox()
        Me.Tb40 = New System.Windows.Forms.TextBox()
        Me.Tb41 = New System.Windows.Forms.TextBox()
        Me.Tb42 = New System.Windows.Forms.TextBox()
        Me.Tb43 = New System.Windows.Forms.TextBox()
        Me.Tb44 = New System.Windows.Forms.TextBox()
        Me.Tb45 = New System.Windows.Forms.TextBox()
        Me.Tb46 = New System.Windows.Forms.TextBox()
        Me.Tb47 = New System.Windows.Forms.TextBox()
        Me.Tb48 = New System.Windows.Forms.TextBox()
        Me.Tb49 = New System.Windows.Forms.TextBox()
        Me.Tb50 = New System.Windows.Forms.TextBox()
        Me.Tb51 = New System.Windows.Forms.TextBox()
        Me.Tb52 = New System.Windows.Forms.TextBox()
        Me.Tb53 = New System.Windows.Forms.TextBox()
        Me.Tb54 = New System.Windows.Forms.TextBox()
        Me.Tb55 = New System.Windows.Forms.TextBox()
        Me.Tb56 = New System.Windows.Forms.TextBox()
        Me.Tb57 = New System.Windows.Forms.TextBox()
        Me.Tb58 = New System.Windows.Forms.TextBox()
        Me.Tb59 = New System.Windows.Forms.TextBox()
        Me.Tb60 = New System.Windows.Forms.TextBox()
        Me.Tb61 = New System.Windows.Forms.TextBox()
        Me.Tb62 = New System.Windows.Forms.TextBox()
        Me.Tb63 = New System.Windows.Forms.TextBox()
        Me.Tb64 = New System.Windows.Forms.TextBox()
        Me.Tb65 = New System.Windows.Forms.TextBox()
        Me.Tb66 = New System.Windows.Forms.TextBox()
        Me.Tb67 = New System.Windows.Forms.TextBox()
        Me.Tb68 = New System.Windows.Forms.TextBox()
        Me.Tb69 = New System.Windows.Forms.TextBox()
        Me.Tb70 = New System.Windows.Forms.TextBox()
        Me.Tb71 = New System.Windows.Forms.TextBox()
        Me.Tb72 = New System.Windows.Forms.TextBox()
        Me.Tb73 = New System.Windows.Forms.TextBox()
        Me.Tb74 = New System.Windows.Forms.TextBox()
        Me.Tb75 = New System.Windows.Forms.TextBox()
        Me.Tb76 = New System.Windows.Forms.TextBox()
        Me.Tb77 = New System.Windows.Forms.TextBox()
        Me.Tb78 = New System.Windows.Forms.TextBox()
        Me.Tb79 = New System.Windows.Forms.TextBox()
        Me.Tb80 = New System.Windows.Forms.TextBox()
        Me.Tb81 = New System.Windows.Forms.TextBox()
        Me.Tb82 = New System.Windows.Forms.TextBox()
        Me.Tb83 = New System.Windows.Forms.TextBox()
        Me.Tb84 = New System.Windows.Forms.TextBox()
        Me.Tb85 = New System.Windows.Forms.TextBox()
        Me.Tb86 = New System.Windows.Forms.TextBox()
        Me.Tb87 = New System.Windows.Forms.TextBox()
        Me.Tb88 = New System.Windows.Forms.TextBox()
        Me.Tb89 = New System.Windows.Forms.TextBox()
        Me.Tb90 = New System.Windows.Forms.TextBox()
        Me.Tb91 = New System.Windows.Forms.TextBox()
        Me.Tb92 = New System.Windows.Forms.TextBox()
        Me.Tb93 = New System.Windows.Forms.TextBox()
        Me.Tb94 = New System.Windows.Forms.TextBox()
        Me.Tb95 = New System.Windows.Forms.TextBox()
        Me.Tb96 = New System.Windows.Forms.TextBox()
        Me.Tb97 = New System.Windows.Forms.TextBox()
        Me.Tb98 = New System.Windows.Forms.TextBox()
        Me.Tb99 = New System.Windows.Forms.TextBox()
        Me.Tb0009 = New System.Windows.Forms.TextBox()
        Me.Tb1019 = New System.Windows.Forms.TextBox()
        Me.Tb2029 = New System.Windows.Forms.TextBox()
        Me.Tb3039 = New System.Windows.Forms.TextBox()
        Me.Tb4049 = New System.Windows.Forms.TextBox()
        Me.Tb5059 = New System.Windows.Forms.TextBox()
        Me.Tb6069 = New System.Windows.Forms.TextBox()
        Me.Tb7079 = New System.Windows.Forms.TextBox()
        Me.Tb8089 = New System.Windows.Forms.TextBox()
        Me.Tb9099 = New System.Windows.Forms.TextBox()
        Me.TbAllB0 = New System.Windows.Forms.TextBox()
        Me.TbAllB1 = New System.Windows.Forms.TextBox()
        Me.TbAllB2 = New System.Windows.Forms.TextBox()
        Me.TbAllB3 = New System.Windows.Forms.TextBox()
        Me.TbAllB4 = New System.Windows.Forms.TextBox()
        Me.TbAllB5 = New System.Windows.Forms.TextBox()
        Me.TbAllB6 = New System.Windows.Forms.TextBox()
        Me.TbAllB7 = New System.Windows.Forms.TextBox()
        Me.TbAllB8 = New System.Windows.Forms.TextBox()
        Me.TbAllB9 = New System.Windows.Forms.TextBox()
        Me.TbAllC0 = New System.Windows.Forms.TextBox()
        Me.TbAllC1 = New System.Windows.Forms.TextBox()
        Me.TbAllC2 = New System.Windows.Forms.TextBox()
        Me.TbAllC3 = New System.Windows.Forms.TextBox()
        Me.TbAllC4 = New System.Windows.Forms.TextBox()
        Me.TbAllC5 = New System.Windows.Forms.TextBox()
        Me.TbAllC6 = New System.Windows.Forms.TextBox()
        Me.TbAllC7 = New System.Windows.Forms.TextBox()
        Me.TbAllC8 = New System.Windows.Forms.TextBox()
        Me.TbAllC9 = New System.Windows.Forms.TextBox()
        Me.TbLP = New System.Windows.Forms.TextBox()
        Me.TbBarcode = New System.Windows.Forms.TextBox()
        Me.TbTsnResult = New System.Windows.Forms.TextBox()
        Me.LbTicket = New System.Windows.Forms.Label()
        Me.LbBarcodeF8 = New System.Windows.Forms.Label()
        Me.LbBarcodeCaption = New System.Windows.Forms.Label()
        Me.BtnHeeraStones = New System.Windows.Forms.Button()
        Me.BtnLP = New System.Windows.Forms.Button()
        Me.BtnCurrent = New System.Windows.Forms.Button()
        Me.BtnUpcoming = New System.Windows.Forms.Button()
        Me.CbDrawTime = New System.Windows.Forms.ComboBox()
        Me.BtnChangePassword = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnPurchaseDetails = New System.Windows.Forms.Button()
        Me.BtnBetDetails = New System.Windows.Forms.Button()
        Me.BtnDebug = New System.Windows.Forms.Button()
        Me.PnlGamesList = New System.Windows.Forms.Panel()
        Me.BtnStart_2Digit = New System.Windows.Forms.Button()
        Me.BtnStart_DJL = New System.Windows.Forms.Button()
        Me.BtnStart_Dice = New System.Windows.Forms.Button()
        Me.BtnStart_Pick3 = New System.Windows.Forms.Button()
        Me.BtnStart_120Digits = New System.Windows.Forms.Button()
        Me.BtnStart_120Cards = New System.Windows.Forms.Button()
        Me.BtnStart_Ralnotro = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbStoneDoor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlStoneMsgPanel.SuspendLayout()
        Me.PnlResultPanelContainer.SuspendLayout()
        Me.PnlResultPanel.SuspendLayout()
        Me.PnlMainGrid.SuspendLayout()
        Me.PnlGamesList.SuspendLayout()
        Me.SuspendLayout()
        '
        'LbTitle
        '
        Me.LbTitle.AutoSize = True
        Me.LbTitle.BackColor = System.Drawing.Color.Transparent
        Me.LbTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTitle.ForeColor = System.Drawing.Color.Red
        Me.LbTitle.Location = New System.Drawing.Point(101, 5)
        Me.LbTitle.Name = "LbTitle"
        Me.LbTitle.Size = New System.Drawing.Size(294, 39)
        Me.LbTitle.TabIndex = 0
        Me.LbTitle.Text = "Northern  Deluxe"
        '
        'CkbPrintTicket
        '
        Me.CkbPrintTicket.AutoSize = True
        Me.CkbPrintTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkbPrintTicket.Location = New System.Drawing.Point(532, 22)
        Me.CkbPrintTicket.Name = "CkbPrintTicket"
        Me.CkbPrintTicket.Size = New System.Drawing.Size(132, 21)
        Me.CkbPrintTicket.TabIndex = 1
        Me.CkbPrintTicket.Text = "PRINT TICKET"
        '
        'CkbAC
        '
        Me.CkbAC.AutoSize = True
        Me.CkbAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkbAC.Location = New System.Drawing.Point(666, 21)
        Me.CkbAC.Name = "CkbAC"
        Me.CkbAC.Size = New System.Drawing.Size(47, 21)
        Me.CkbAC.TabIndex = 2
        Me.CkbAC.Text = "AC"
        '
        'CkbNoAnimation
        '
        Me.CkbNoAnimation.AutoSize = True
        Me.CkbNoAnimation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkbNoAnimation.Location = New System.Drawing.Point(236, 58)
        Me.CkbNoAnimation.Name = "CkbNoAnimation"
        Me.CkbNoAnimation.Size = New System.Drawing.Size(107, 20)
        Me.CkbNoAnimation.TabIndex = 3
        Me.CkbNoAnimation.Text = "No Animation"
        Me.CkbNoAnimation.Visible = False
        '
        'LbPhone
        '
        Me.LbPhone.AutoSize = True
        Me.LbPhone.BackColor = System.Drawing.Color.Transparent
        Me.LbPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbPhone.ForeColor = System.Drawing.Color.Black
        Me.LbPhone.Location = New System.Drawing.Point(750, 5)
        Me.LbPhone.Name = "LbPhone"
        Me.LbPhone.Size = New System.Drawing.Size(66, 29)
        Me.LbPhone.TabIndex = 4
        Me.LbPhone.Text = "0.00"
        '
        'LbDate
        '
        Me.LbDate.BackColor = System.Drawing.Color.Transparent
        Me.LbDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.07143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDate.Location = New System.Drawing.Point(912, 6)
        Me.LbDate.Name = "LbDate"
        Me.LbDate.Size = New System.Drawing.Size(187, 37)
        Me.LbDate.TabIndex = 5
        Me.LbDate.Text = "14-Mar-2026"
        Me.LbDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAgentId
        '
        Me.LbAgentId.AutoSize = True
        Me.LbAgentId.BackColor = System.Drawing.Color.Transparent
        Me.LbAgentId.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.14286!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAgentId.Location = New System.Drawing.Point(750, 34)
        Me.LbAgentId.Name = "LbAgentId"
        Me.LbAgentId.Size = New System.Drawing.Size(162, 29)
        Me.LbAgentId.TabIndex = 6
        Me.LbAgentId.Text = "P.No.100001"
        '
        'LbTime
        '
        Me.LbTime.AutoSize = True
        Me.LbTime.BackColor = System.Drawing.Color.Transparent
        Me.LbTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTime.ForeColor = System.Drawing.Color.Black
        Me.LbTime.Location = New System.Drawing.Point(1101, 5)
        Me.LbTime.Name = "LbTime"
        Me.LbTime.Size = New System.Drawing.Size(151, 37)
        Me.LbTime.TabIndex = 7
        Me.LbTime.Text = "00:00:00"
        '
        'PbLogo
        '
        Me.PbLogo.BackColor = System.Drawing.Color.Transparent
        Me.PbLogo.Location = New System.Drawing.Point(1290, 2)
        Me.PbLogo.Name = "PbLogo"
        Me.PbLogo.Size = New System.Drawing.Size(70, 60)
        Me.PbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbLogo.TabIndex = 8
        Me.PbLogo.TabStop = False
        '
        'LbGameTimeLabel
        '
        Me.LbGameTimeLabel.AutoSize = True
        Me.LbGameTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbGameTimeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbGameTimeLabel.Location = New System.Drawing.Point(56, 52)
        Me.LbGameTimeLabel.Name = "LbGameTimeLabel"
        Me.LbGameTimeLabel.Size = New System.Drawing.Size(57, 24)
        Me.LbGameTimeLabel.TabIndex = 10
        Me.LbGameTimeLabel.Text = "Time"
        '
        'LbTimeLeftLabel
        '
        Me.LbTimeLeftLabel.AutoSize = True
        Me.LbTimeLeftLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbTimeLeftLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTimeLeftLabel.Location = New System.Drawing.Point(370, 50)
        Me.LbTimeLeftLabel.Name = "LbTimeLeftLabel"
        Me.LbTimeLeftLabel.Size = New System.Drawing.Size(96, 24)
        Me.LbTimeLeftLabel.TabIndex = 11
        Me.LbTimeLeftLabel.Text = "Time Left"
        '
        'LbGameTime
        '
        Me.LbGameTime.AutoSize = True
        Me.LbGameTime.BackColor = System.Drawing.Color.Transparent
        Me.LbGameTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbGameTime.Location = New System.Drawing.Point(56, 74)
        Me.LbGameTime.Name = "LbGameTime"
        Me.LbGameTime.Size = New System.Drawing.Size(71, 26)
        Me.LbGameTime.TabIndex = 12
        Me.LbGameTime.Text = "04:50"
        '
        'LbTimeLeft
        '
        Me.LbTimeLeft.AutoSize = True
        Me.LbTimeLeft.BackColor = System.Drawing.Color.Transparent
        Me.LbTimeLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTimeLeft.Location = New System.Drawing.Point(370, 72)
        Me.LbTimeLeft.Name = "LbTimeLeft"
        Me.LbTimeLeft.Size = New System.Drawing.Size(104, 26)
        Me.LbTimeLeft.TabIndex = 13
        Me.LbTimeLeft.Text = "00:00:00"
        '
        'LbAgentIdLabel
        '
        Me.LbAgentIdLabel.AutoSize = True
        Me.LbAgentIdLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbAgentIdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAgentIdLabel.Location = New System.Drawing.Point(149, 172)
        Me.LbAgentIdLabel.Name = "LbAgentIdLabel"
        Me.LbAgentIdLabel.Size = New System.Drawing.Size(71, 16)
        Me.LbAgentIdLabel.TabIndex = 14
        Me.LbAgentIdLabel.Text = "Agent ID:"
        Me.LbAgentIdLabel.Visible = False
        '
        'LbAgentName
        '
        Me.LbAgentName.AutoSize = True
        Me.LbAgentName.BackColor = System.Drawing.Color.Transparent
        Me.LbAgentName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAgentName.Location = New System.Drawing.Point(149, 187)
        Me.LbAgentName.Name = "LbAgentName"
        Me.LbAgentName.Size = New System.Drawing.Size(83, 16)
        Me.LbAgentName.TabIndex = 16
        Me.LbAgentName.Text = "Agent Name"
        Me.LbAgentName.Visible = False
        '
        'LbWinRs
        '
        Me.LbWinRs.AutoSize = True
        Me.LbWinRs.BackColor = System.Drawing.Color.Transparent
        Me.LbWinRs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbWinRs.ForeColor = System.Drawing.Color.DarkGreen
        Me.LbWinRs.Location = New System.Drawing.Point(339, 172)
        Me.LbWinRs.Name = "LbWinRs"
        Me.LbWinRs.Size = New System.Drawing.Size(48, 17)
        Me.LbWinRs.TabIndex = 18
        Me.LbWinRs.Text = "RS. 0"
        Me.LbWinRs.Visible = False
        '
        'Lbresulttm
        '
        Me.Lbresulttm.AutoSize = True
        Me.Lbresulttm.BackColor = System.Drawing.Color.Transparent
        Me.Lbresulttm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbresulttm.ForeColor = System.Drawing.Color.DarkBlue
        Me.Lbresulttm.Location = New System.Drawing.Point(10, 728)
        Me.Lbresulttm.Name = "Lbresulttm"
        Me.Lbresulttm.Size = New System.Drawing.Size(0, 16)
        Me.Lbresulttm.TabIndex = 19
        '
        'PbStoneDoor
        '
        Me.PbStoneDoor.BackColor = System.Drawing.Color.SaddleBrown
        Me.PbStoneDoor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbStoneDoor.Location = New System.Drawing.Point(60, 115)
        Me.PbStoneDoor.Name = "PbStoneDoor"
        Me.PbStoneDoor.Size = New System.Drawing.Size(408, 242)
        Me.PbStoneDoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbStoneDoor.TabIndex = 20
        Me.PbStoneDoor.TabStop = False
        '
        'PnlStoneMsgPanel
        '
        Me.PnlStoneMsgPanel.BackColor = System.Drawing.Color.Navy
        Me.PnlStoneMsgPanel.Controls.Add(Me.LbStoneMsg1)
        Me.PnlStoneMsgPanel.Controls.Add(Me.LbStoneMsg2)
        Me.PnlStoneMsgPanel.Location = New System.Drawing.Point(60, 357)
        Me.PnlStoneMsgPanel.Name = "PnlStoneMsgPanel"
        Me.PnlStoneMsgPanel.Size = New System.Drawing.Size(408, 55)
        Me.PnlStoneMsgPanel.TabIndex = 21
        '
        'LbStoneMsg1
        '
        Me.LbStoneMsg1.AutoSize = True
        Me.LbStoneMsg1.BackColor = System.Drawing.Color.Transparent
        Me.LbStoneMsg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbStoneMsg1.ForeColor = System.Drawing.Color.White
        Me.LbStoneMsg1.Location = New System.Drawing.Point(119, 3)
        Me.LbStoneMsg1.Name = "LbStoneMsg1"
        Me.LbStoneMsg1.Size = New System.Drawing.Size(164, 26)
        Me.LbStoneMsg1.TabIndex = 0
        Me.LbStoneMsg1.Text = "To Get Stones"
        Me.LbStoneMsg1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbStoneMsg2
        '
        Me.LbStoneMsg2.AutoSize = True
        Me.LbStoneMsg2.BackColor = System.Drawing.Color.Transparent
        Me.LbStoneMsg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbStoneMsg2.ForeColor = System.Drawing.Color.White
        Me.LbStoneMsg2.Location = New System.Drawing.Point(69, 28)
        Me.LbStoneMsg2.Name = "LbStoneMsg2"
        Me.LbStoneMsg2.Size = New System.Drawing.Size(276, 24)
        Me.LbStoneMsg2.TabIndex = 1
        Me.LbStoneMsg2.Text = "Choose Your Product Codes"
        Me.LbStoneMsg2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnStone
        '
        Me.BtnStone.BackColor = System.Drawing.Color.PeachPuff
        Me.BtnStone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStone.Location = New System.Drawing.Point(7, 690)
        Me.BtnStone.Name = "BtnStone"
        Me.BtnStone.Size = New System.Drawing.Size(80, 30)
        Me.BtnStone.TabIndex = 22
        Me.BtnStone.Text = "Stone"
        Me.BtnStone.UseVisualStyleBackColor = False
        Me.BtnStone.Visible = False
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.Color.Tomato
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.Color.Black
        Me.BtnPrint.Location = New System.Drawing.Point(10, 763)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(90, 35)
        Me.BtnPrint.TabIndex = 23
        Me.BtnPrint.Text = "F6-Buy"
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'BtnClear
        '
        Me.BtnClear.BackColor = System.Drawing.Color.Cyan
        Me.BtnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Location = New System.Drawing.Point(119, 763)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(114, 35)
        Me.BtnClear.TabIndex = 24
        Me.BtnClear.Text = "F5-Clear"
        Me.BtnClear.UseVisualStyleBackColor = False
        '
        'BtnCancelReceipt
        '
        Me.BtnCancelReceipt.BackColor = System.Drawing.Color.Cyan
        Me.BtnCancelReceipt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelReceipt.Location = New System.Drawing.Point(263, 763)
        Me.BtnCancelReceipt.Name = "BtnCancelReceipt"
        Me.BtnCancelReceipt.Size = New System.Drawing.Size(114, 35)
        Me.BtnCancelReceipt.TabIndex = 25
        Me.BtnCancelReceipt.Text = "F9-Can. Rec."
        Me.BtnCancelReceipt.UseVisualStyleBackColor = False
        '
        'BtnLastReceipt
        '
        Me.BtnLastReceipt.BackColor = System.Drawing.Color.Cyan
        Me.BtnLastReceipt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLastReceipt.Location = New System.Drawing.Point(414, 763)
        Me.BtnLastReceipt.Name = "BtnLastReceipt"
        Me.BtnLastReceipt.Size = New System.Drawing.Size(114, 35)
        Me.BtnLastReceipt.TabIndex = 26
        Me.BtnLastReceipt.Text = "Last Receipt"
        Me.BtnLastReceipt.UseVisualStyleBackColor = False
        '
        'PnlResultPanelContainer
        '
        Me.PnlResultPanelContainer.AutoScroll = True
        Me.PnlResultPanelContainer.BackColor = System.Drawing.Color.DarkRed
        Me.PnlResultPanelContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlResultPanelContainer.Controls.Add(Me.PnlResultPanel)
        Me.PnlResultPanelContainer.Location = New System.Drawing.Point(3, 422)
        Me.PnlResultPanelContainer.Name = "PnlResultPanelContainer"
        Me.PnlResultPanelContainer.Size = New System.Drawing.Size(525, 262)
        Me.PnlResultPanelContainer.TabIndex = 30
        '
        'PnlResultPanel
        '
        Me.PnlResultPanel.BackColor = System.Drawing.Color.DarkRed
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime1)
        Me.PnlResultPanel.Controls.Add(Me.TbResult1)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime2)
        Me.PnlResultPanel.Controls.Add(Me.TbResult2)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime3)
        Me.PnlResultPanel.Controls.Add(Me.TbResult3)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime4)
        Me.PnlResultPanel.Controls.Add(Me.TbResult4)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime5)
        Me.PnlResultPanel.Controls.Add(Me.TbResult5)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime6)
        Me.PnlResultPanel.Controls.Add(Me.TbResult6)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime7)
        Me.PnlResultPanel.Controls.Add(Me.TbResult7)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime8)
        Me.PnlResultPanel.Controls.Add(Me.TbResult8)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime9)
        Me.PnlResultPanel.Controls.Add(Me.TbResult9)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime10)
        Me.PnlResultPanel.Controls.Add(Me.TbResult10)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime11)
        Me.PnlResultPanel.Controls.Add(Me.TbResult11)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime12)
        Me.PnlResultPanel.Controls.Add(Me.TbResult12)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime13)
        Me.PnlResultPanel.Controls.Add(Me.TbResult13)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime14)
        Me.PnlResultPanel.Controls.Add(Me.TbResult14)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime15)
        Me.PnlResultPanel.Controls.Add(Me.TbResult15)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime16)
        Me.PnlResultPanel.Controls.Add(Me.TbResult16)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime17)
        Me.PnlResultPanel.Controls.Add(Me.TbResult17)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime18)
        Me.PnlResultPanel.Controls.Add(Me.TbResult18)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime19)
        Me.PnlResultPanel.Controls.Add(Me.TbResult19)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime20)
        Me.PnlResultPanel.Controls.Add(Me.TbResult20)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime21)
        Me.PnlResultPanel.Controls.Add(Me.TbResult21)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime22)
        Me.PnlResultPanel.Controls.Add(Me.TbResult22)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime23)
        Me.PnlResultPanel.Controls.Add(Me.TbResult23)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime24)
        Me.PnlResultPanel.Controls.Add(Me.TbResult24)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime25)
        Me.PnlResultPanel.Controls.Add(Me.TbResult25)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime26)
        Me.PnlResultPanel.Controls.Add(Me.TbResult26)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime27)
        Me.PnlResultPanel.Controls.Add(Me.TbResult27)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime28)
        Me.PnlResultPanel.Controls.Add(Me.TbResult28)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime29)
        Me.PnlResultPanel.Controls.Add(Me.TbResult29)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime30)
        Me.PnlResultPanel.Controls.Add(Me.TbResult30)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime31)
        Me.PnlResultPanel.Controls.Add(Me.TbResult31)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime32)
        Me.PnlResultPanel.Controls.Add(Me.TbResult32)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime33)
        Me.PnlResultPanel.Controls.Add(Me.TbResult33)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime34)
        Me.PnlResultPanel.Controls.Add(Me.TbResult34)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime35)
        Me.PnlResultPanel.Controls.Add(Me.TbResult35)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime36)
        Me.PnlResultPanel.Controls.Add(Me.TbResult36)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime37)
        Me.PnlResultPanel.Controls.Add(Me.TbResult37)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime38)
        Me.PnlResultPanel.Controls.Add(Me.TbResult38)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime39)
        Me.PnlResultPanel.Controls.Add(Me.TbResult39)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime40)
        Me.PnlResultPanel.Controls.Add(Me.TbResult40)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime41)
        Me.PnlResultPanel.Controls.Add(Me.TbResult41)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime42)
        Me.PnlResultPanel.Controls.Add(Me.TbResult42)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime43)
        Me.PnlResultPanel.Controls.Add(Me.TbResult43)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime44)
        Me.PnlResultPanel.Controls.Add(Me.TbResult44)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime45)
        Me.PnlResultPanel.Controls.Add(Me.TbResult45)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime46)
        Me.PnlResultPanel.Controls.Add(Me.TbResult46)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime47)
        Me.PnlResultPanel.Controls.Add(Me.TbResult47)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime48)
        Me.PnlResultPanel.Controls.Add(Me.TbResult48)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime49)
        Me.PnlResultPanel.Controls.Add(Me.TbResult49)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime50)
        Me.PnlResultPanel.Controls.Add(Me.TbResult50)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime51)
        Me.PnlResultPanel.Controls.Add(Me.TbResult51)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime52)
        Me.PnlResultPanel.Controls.Add(Me.TbResult52)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime53)
        Me.PnlResultPanel.Controls.Add(Me.TbResult53)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime54)
        Me.PnlResultPanel.Controls.Add(Me.TbResult54)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime55)
        Me.PnlResultPanel.Controls.Add(Me.TbResult55)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime56)
        Me.PnlResultPanel.Controls.Add(Me.TbResult56)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime57)
        Me.PnlResultPanel.Controls.Add(Me.TbResult57)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime58)
        Me.PnlResultPanel.Controls.Add(Me.TbResult58)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime59)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub

End Class
