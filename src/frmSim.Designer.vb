Partial Class frmSim
   Inherits System.Windows.Forms.Form

   'NOTE: The following procedure is required by the Windows Form Designer
   'It can be modified using the Windows Form Designer.  
   'Do not modify it using the code editor.
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSim))
      Me.tabSections = New System.Windows.Forms.TabControl
      Me.tabIntro = New System.Windows.Forms.TabPage
      Me.cmdDebug = New System.Windows.Forms.Button
      Me.txtName = New System.Windows.Forms.ComboBox
      Me.lstServer = New System.Windows.Forms.ComboBox
      Me.cmdSave = New System.Windows.Forms.Button
      Me.lstCharDummy = New System.Windows.Forms.ComboBox
      Me.Label55 = New System.Windows.Forms.Label
      Me.btnLoadCode = New System.Windows.Forms.Button
      Me.lblCodeWarning = New System.Windows.Forms.Label
      Me.lnkUpdates = New System.Windows.Forms.LinkLabel
      Me.picGraphic = New System.Windows.Forms.PictureBox
      Me.Label7 = New System.Windows.Forms.Label
      Me.txtLink = New System.Windows.Forms.LinkLabel
      Me.lstCharacters = New System.Windows.Forms.ComboBox
      Me.Label6 = New System.Windows.Forms.Label
      Me.Label5 = New System.Windows.Forms.Label
      Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
      Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
      Me.lnkThread = New System.Windows.Forms.LinkLabel
      Me.Label4 = New System.Windows.Forms.Label
      Me.txtCharacterCode = New System.Windows.Forms.TextBox
      Me.Label3 = New System.Windows.Forms.Label
      Me.tabCharacter = New System.Windows.Forms.TabPage
      Me.cmdMaxSkV = New System.Windows.Forms.Button
      Me.cmdMaxSkS = New System.Windows.Forms.Button
      Me.cmdMaxSkF = New System.Windows.Forms.Button
      Me.nudDanger = New System.Windows.Forms.NumericUpDown
      Me.btnOptimizeStats = New System.Windows.Forms.Button
      Me.lblSkillWarning = New System.Windows.Forms.Label
      Me.Label14 = New System.Windows.Forms.Label
      Me.lblStatWarning = New System.Windows.Forms.Label
      Me.lstSkillE2 = New System.Windows.Forms.ComboBox
      Me.lstSkillE1 = New System.Windows.Forms.ComboBox
      Me.Label13 = New System.Windows.Forms.Label
      Me.lstSkillS21 = New System.Windows.Forms.ComboBox
      Me.lstSkillS20 = New System.Windows.Forms.ComboBox
      Me.lstSkillS19 = New System.Windows.Forms.ComboBox
      Me.lstSkillS18 = New System.Windows.Forms.ComboBox
      Me.lstSkillS17 = New System.Windows.Forms.ComboBox
      Me.lstSkillS16 = New System.Windows.Forms.ComboBox
      Me.lstSkillS15 = New System.Windows.Forms.ComboBox
      Me.lstSkillS14 = New System.Windows.Forms.ComboBox
      Me.lstSkillS13 = New System.Windows.Forms.ComboBox
      Me.lstSkillS12 = New System.Windows.Forms.ComboBox
      Me.lstSkillS11 = New System.Windows.Forms.ComboBox
      Me.lstSkillS10 = New System.Windows.Forms.ComboBox
      Me.lstSkillS9 = New System.Windows.Forms.ComboBox
      Me.lstSkillS8 = New System.Windows.Forms.ComboBox
      Me.lstSkillS7 = New System.Windows.Forms.ComboBox
      Me.lstSkillS6 = New System.Windows.Forms.ComboBox
      Me.lstSkillS5 = New System.Windows.Forms.ComboBox
      Me.lstSkillS4 = New System.Windows.Forms.ComboBox
      Me.lstSkillS3 = New System.Windows.Forms.ComboBox
      Me.lstSkillS2 = New System.Windows.Forms.ComboBox
      Me.lstSkillS1 = New System.Windows.Forms.ComboBox
      Me.Label12 = New System.Windows.Forms.Label
      Me.lstSkillF18 = New System.Windows.Forms.ComboBox
      Me.lstSkillF17 = New System.Windows.Forms.ComboBox
      Me.lstSkillF16 = New System.Windows.Forms.ComboBox
      Me.lstSkillF15 = New System.Windows.Forms.ComboBox
      Me.lstSkillF14 = New System.Windows.Forms.ComboBox
      Me.lstSkillF13 = New System.Windows.Forms.ComboBox
      Me.lstSkillF12 = New System.Windows.Forms.ComboBox
      Me.lstSkillF11 = New System.Windows.Forms.ComboBox
      Me.lstSkillF10 = New System.Windows.Forms.ComboBox
      Me.lstSkillF9 = New System.Windows.Forms.ComboBox
      Me.lstSkillF8 = New System.Windows.Forms.ComboBox
      Me.lstSkillF7 = New System.Windows.Forms.ComboBox
      Me.lstSkillF6 = New System.Windows.Forms.ComboBox
      Me.lstSkillF5 = New System.Windows.Forms.ComboBox
      Me.lstSkillF4 = New System.Windows.Forms.ComboBox
      Me.lstSkillF3 = New System.Windows.Forms.ComboBox
      Me.lstSkillF2 = New System.Windows.Forms.ComboBox
      Me.lstSkillF1 = New System.Windows.Forms.ComboBox
      Me.Label11 = New System.Windows.Forms.Label
      Me.lstSkillV3 = New System.Windows.Forms.ComboBox
      Me.lstSkillV2 = New System.Windows.Forms.ComboBox
      Me.lstSkillV1 = New System.Windows.Forms.ComboBox
      Me.Label10 = New System.Windows.Forms.Label
      Me.lstINT = New System.Windows.Forms.ComboBox
      Me.lstDEX = New System.Windows.Forms.ComboBox
      Me.lstSTA = New System.Windows.Forms.ComboBox
      Me.lstSTR = New System.Windows.Forms.ComboBox
      Me.Label9 = New System.Windows.Forms.Label
      Me.lstHero = New System.Windows.Forms.ComboBox
      Me.lstJob = New System.Windows.Forms.ComboBox
      Me.lstLevel = New System.Windows.Forms.ComboBox
      Me.lstGender = New System.Windows.Forms.ComboBox
      Me.Label8 = New System.Windows.Forms.Label
      Me.Label34 = New System.Windows.Forms.Label
      Me.tabHands = New System.Windows.Forms.TabPage
      Me.Label54 = New System.Windows.Forms.Label
      Me.lstCardValSec9 = New System.Windows.Forms.ComboBox
      Me.Label49 = New System.Windows.Forms.Label
      Me.lstCardValSec8 = New System.Windows.Forms.ComboBox
      Me.lstCardValPri9 = New System.Windows.Forms.ComboBox
      Me.lstCardValSec7 = New System.Windows.Forms.ComboBox
      Me.lstCardValPri8 = New System.Windows.Forms.ComboBox
      Me.lstCardValSec6 = New System.Windows.Forms.ComboBox
      Me.lstCardValPri7 = New System.Windows.Forms.ComboBox
      Me.lstCardValSec5 = New System.Windows.Forms.ComboBox
      Me.lstCardValPri6 = New System.Windows.Forms.ComboBox
      Me.lstCardValSec4 = New System.Windows.Forms.ComboBox
      Me.lstCardValPri5 = New System.Windows.Forms.ComboBox
      Me.lstCardValSec3 = New System.Windows.Forms.ComboBox
      Me.lstCardValPri4 = New System.Windows.Forms.ComboBox
      Me.lstCardValSec2 = New System.Windows.Forms.ComboBox
      Me.lstCardValPri3 = New System.Windows.Forms.ComboBox
      Me.lstCardValSec1 = New System.Windows.Forms.ComboBox
      Me.lstCardValPri2 = New System.Windows.Forms.ComboBox
      Me.lstCardValSec0 = New System.Windows.Forms.ComboBox
      Me.lstCardValPri1 = New System.Windows.Forms.ComboBox
      Me.lstCardTypeSec9 = New System.Windows.Forms.ComboBox
      Me.lstCardValPri0 = New System.Windows.Forms.ComboBox
      Me.lstCardTypeSec8 = New System.Windows.Forms.ComboBox
      Me.lstCardTypePri9 = New System.Windows.Forms.ComboBox
      Me.lstCardTypeSec7 = New System.Windows.Forms.ComboBox
      Me.lstCardTypePri8 = New System.Windows.Forms.ComboBox
      Me.lstCardTypeSec6 = New System.Windows.Forms.ComboBox
      Me.lstCardTypePri7 = New System.Windows.Forms.ComboBox
      Me.lstCardTypeSec5 = New System.Windows.Forms.ComboBox
      Me.lstCardTypePri6 = New System.Windows.Forms.ComboBox
      Me.lstCardTypeSec4 = New System.Windows.Forms.ComboBox
      Me.lstCardTypePri5 = New System.Windows.Forms.ComboBox
      Me.lstCardTypeSec3 = New System.Windows.Forms.ComboBox
      Me.lstCardTypePri4 = New System.Windows.Forms.ComboBox
      Me.lstCardTypeSec2 = New System.Windows.Forms.ComboBox
      Me.lstCardTypePri3 = New System.Windows.Forms.ComboBox
      Me.lstCardTypeSec1 = New System.Windows.Forms.ComboBox
      Me.lstCardTypePri2 = New System.Windows.Forms.ComboBox
      Me.lstCardTypeSec0 = New System.Windows.Forms.ComboBox
      Me.lstCardTypePri1 = New System.Windows.Forms.ComboBox
      Me.lstCardTypePri0 = New System.Windows.Forms.ComboBox
      Me.lblSecWarning = New System.Windows.Forms.Label
      Me.lblSecDesc = New System.Windows.Forms.Label
      Me.Label26 = New System.Windows.Forms.Label
      Me.lstSecSockVal5 = New System.Windows.Forms.ComboBox
      Me.lstSecSockType5 = New System.Windows.Forms.ComboBox
      Me.lstSecSockVal4 = New System.Windows.Forms.ComboBox
      Me.lstSecSockType4 = New System.Windows.Forms.ComboBox
      Me.lstSecSockVal3 = New System.Windows.Forms.ComboBox
      Me.lstSecSockType3 = New System.Windows.Forms.ComboBox
      Me.lstSecSockVal2 = New System.Windows.Forms.ComboBox
      Me.lstSecSockType2 = New System.Windows.Forms.ComboBox
      Me.lstSecSockVal1 = New System.Windows.Forms.ComboBox
      Me.lstSecSockType1 = New System.Windows.Forms.ComboBox
      Me.lstSecAwakeVal3 = New System.Windows.Forms.ComboBox
      Me.lstSecAwakeType3 = New System.Windows.Forms.ComboBox
      Me.lstSecAwakeVal2 = New System.Windows.Forms.ComboBox
      Me.lstSecAwakeType2 = New System.Windows.Forms.ComboBox
      Me.lstSecAwakeVal1 = New System.Windows.Forms.ComboBox
      Me.Label27 = New System.Windows.Forms.Label
      Me.lstSecAwakeType1 = New System.Windows.Forms.ComboBox
      Me.Label28 = New System.Windows.Forms.Label
      Me.lstSecEleRefine = New System.Windows.Forms.ComboBox
      Me.lstSecEleType = New System.Windows.Forms.ComboBox
      Me.lstSecStatVal2 = New System.Windows.Forms.ComboBox
      Me.lstSecStatType2 = New System.Windows.Forms.ComboBox
      Me.lstSecStatVal1 = New System.Windows.Forms.ComboBox
      Me.lstSecStatType1 = New System.Windows.Forms.ComboBox
      Me.Label29 = New System.Windows.Forms.Label
      Me.lstSecRefine = New System.Windows.Forms.ComboBox
      Me.Label30 = New System.Windows.Forms.Label
      Me.lstSecName = New System.Windows.Forms.ComboBox
      Me.lblPriWarning = New System.Windows.Forms.Label
      Me.lblPriDesc = New System.Windows.Forms.Label
      Me.Label21 = New System.Windows.Forms.Label
      Me.lstPriSockVal5 = New System.Windows.Forms.ComboBox
      Me.lstPriSockType5 = New System.Windows.Forms.ComboBox
      Me.lstPriSockVal4 = New System.Windows.Forms.ComboBox
      Me.lstPriSockType4 = New System.Windows.Forms.ComboBox
      Me.lstPriSockVal3 = New System.Windows.Forms.ComboBox
      Me.lstPriSockType3 = New System.Windows.Forms.ComboBox
      Me.lstPriSockVal2 = New System.Windows.Forms.ComboBox
      Me.lstPriSockType2 = New System.Windows.Forms.ComboBox
      Me.lstPriSockVal1 = New System.Windows.Forms.ComboBox
      Me.lstPriSockType1 = New System.Windows.Forms.ComboBox
      Me.lstPriAwakeVal3 = New System.Windows.Forms.ComboBox
      Me.lstPriAwakeType3 = New System.Windows.Forms.ComboBox
      Me.lstPriAwakeVal2 = New System.Windows.Forms.ComboBox
      Me.lstPriAwakeType2 = New System.Windows.Forms.ComboBox
      Me.lstPriAwakeVal1 = New System.Windows.Forms.ComboBox
      Me.Label20 = New System.Windows.Forms.Label
      Me.lstPriAwakeType1 = New System.Windows.Forms.ComboBox
      Me.Label19 = New System.Windows.Forms.Label
      Me.lstPriEleRefine = New System.Windows.Forms.ComboBox
      Me.lstPriEleType = New System.Windows.Forms.ComboBox
      Me.lstPriStatVal2 = New System.Windows.Forms.ComboBox
      Me.lstPriStatType2 = New System.Windows.Forms.ComboBox
      Me.lstPriStatVal1 = New System.Windows.Forms.ComboBox
      Me.lstPriStatType1 = New System.Windows.Forms.ComboBox
      Me.Label16 = New System.Windows.Forms.Label
      Me.lstPriRefine = New System.Windows.Forms.ComboBox
      Me.Label15 = New System.Windows.Forms.Label
      Me.lstPriName = New System.Windows.Forms.ComboBox
      Me.tabArmor = New System.Windows.Forms.TabPage
      Me.lblSetEffects = New System.Windows.Forms.Label
      Me.lblArmorSet = New System.Windows.Forms.Label
      Me.lblArmorWarning = New System.Windows.Forms.Label
      Me.lblBootDesc = New System.Windows.Forms.Label
      Me.lstBootStatVal2 = New System.Windows.Forms.ComboBox
      Me.lstBootStatType2 = New System.Windows.Forms.ComboBox
      Me.lstBootStatVal1 = New System.Windows.Forms.ComboBox
      Me.lstBootStatType1 = New System.Windows.Forms.ComboBox
      Me.Label41 = New System.Windows.Forms.Label
      Me.lstBootRefine = New System.Windows.Forms.ComboBox
      Me.Label42 = New System.Windows.Forms.Label
      Me.lstBootName = New System.Windows.Forms.ComboBox
      Me.lblGauntDesc = New System.Windows.Forms.Label
      Me.lstGauntStatVal2 = New System.Windows.Forms.ComboBox
      Me.lstGauntStatType2 = New System.Windows.Forms.ComboBox
      Me.lstGauntStatVal1 = New System.Windows.Forms.ComboBox
      Me.lstGauntStatType1 = New System.Windows.Forms.ComboBox
      Me.Label38 = New System.Windows.Forms.Label
      Me.lstGauntRefine = New System.Windows.Forms.ComboBox
      Me.Label39 = New System.Windows.Forms.Label
      Me.lstGauntName = New System.Windows.Forms.ComboBox
      Me.lblHelmDesc = New System.Windows.Forms.Label
      Me.lstHelmStatVal2 = New System.Windows.Forms.ComboBox
      Me.lstHelmStatType2 = New System.Windows.Forms.ComboBox
      Me.lstHelmStatVal1 = New System.Windows.Forms.ComboBox
      Me.lstHelmStatType1 = New System.Windows.Forms.ComboBox
      Me.Label35 = New System.Windows.Forms.Label
      Me.lstHelmRefine = New System.Windows.Forms.ComboBox
      Me.Label36 = New System.Windows.Forms.Label
      Me.lstHelmName = New System.Windows.Forms.ComboBox
      Me.lblSuitWarning = New System.Windows.Forms.Label
      Me.lblSuitDesc = New System.Windows.Forms.Label
      Me.Label24 = New System.Windows.Forms.Label
      Me.lstSuitSockVal4 = New System.Windows.Forms.ComboBox
      Me.lstSuitSockType4 = New System.Windows.Forms.ComboBox
      Me.lstSuitSockVal3 = New System.Windows.Forms.ComboBox
      Me.lstSuitSockType3 = New System.Windows.Forms.ComboBox
      Me.lstSuitSockVal2 = New System.Windows.Forms.ComboBox
      Me.lstSuitSockType2 = New System.Windows.Forms.ComboBox
      Me.lstSuitSockVal1 = New System.Windows.Forms.ComboBox
      Me.lstSuitSockType1 = New System.Windows.Forms.ComboBox
      Me.lstBootAwakeVal3 = New System.Windows.Forms.ComboBox
      Me.lstGauntAwakeVal3 = New System.Windows.Forms.ComboBox
      Me.lstHatAwakeVal3 = New System.Windows.Forms.ComboBox
      Me.lstSuitAwakeVal3 = New System.Windows.Forms.ComboBox
      Me.lstBootAwakeType3 = New System.Windows.Forms.ComboBox
      Me.lstGauntAwakeType3 = New System.Windows.Forms.ComboBox
      Me.lstHatAwakeType3 = New System.Windows.Forms.ComboBox
      Me.lstSuitAwakeType3 = New System.Windows.Forms.ComboBox
      Me.lstBootAwakeVal2 = New System.Windows.Forms.ComboBox
      Me.lstGauntAwakeVal2 = New System.Windows.Forms.ComboBox
      Me.lstHatAwakeVal2 = New System.Windows.Forms.ComboBox
      Me.lstSuitAwakeVal2 = New System.Windows.Forms.ComboBox
      Me.lstBootAwakeType2 = New System.Windows.Forms.ComboBox
      Me.lstGauntAwakeType2 = New System.Windows.Forms.ComboBox
      Me.lstHatAwakeType2 = New System.Windows.Forms.ComboBox
      Me.lstSuitAwakeType2 = New System.Windows.Forms.ComboBox
      Me.lstBootAwakeVal1 = New System.Windows.Forms.ComboBox
      Me.lstGauntAwakeVal1 = New System.Windows.Forms.ComboBox
      Me.lstHatAwakeVal1 = New System.Windows.Forms.ComboBox
      Me.lstSuitAwakeVal1 = New System.Windows.Forms.ComboBox
      Me.Label45 = New System.Windows.Forms.Label
      Me.lstBootAwakeType1 = New System.Windows.Forms.ComboBox
      Me.Label43 = New System.Windows.Forms.Label
      Me.lstGauntAwakeType1 = New System.Windows.Forms.ComboBox
      Me.Label40 = New System.Windows.Forms.Label
      Me.lstHatAwakeType1 = New System.Windows.Forms.ComboBox
      Me.Label25 = New System.Windows.Forms.Label
      Me.lstSuitAwakeType1 = New System.Windows.Forms.ComboBox
      Me.Label31 = New System.Windows.Forms.Label
      Me.lstSuitEleRefine = New System.Windows.Forms.ComboBox
      Me.lstSuitEleType = New System.Windows.Forms.ComboBox
      Me.lstSuitStatVal2 = New System.Windows.Forms.ComboBox
      Me.lstSuitStatType2 = New System.Windows.Forms.ComboBox
      Me.lstSuitStatVal1 = New System.Windows.Forms.ComboBox
      Me.lstSuitStatType1 = New System.Windows.Forms.ComboBox
      Me.Label32 = New System.Windows.Forms.Label
      Me.lstSuitRefine = New System.Windows.Forms.ComboBox
      Me.Label33 = New System.Windows.Forms.Label
      Me.lstSuitName = New System.Windows.Forms.ComboBox
      Me.tabAccessories = New System.Windows.Forms.TabPage
      Me.lstSuitBlessVal2 = New System.Windows.Forms.ComboBox
      Me.lstSuitBlessVal1 = New System.Windows.Forms.ComboBox
      Me.lstSuitBlessVal0 = New System.Windows.Forms.ComboBox
      Me.lstSuitBlessVal = New System.Windows.Forms.ComboBox
      Me.Label53 = New System.Windows.Forms.Label
      Me.lstSuitBlessType2 = New System.Windows.Forms.ComboBox
      Me.lstSuitBlessType1 = New System.Windows.Forms.ComboBox
      Me.lstSuitBlessType0 = New System.Windows.Forms.ComboBox
      Me.lstSuitBlessType = New System.Windows.Forms.ComboBox
      Me.lstCloakBlessVal = New System.Windows.Forms.ComboBox
      Me.Label52 = New System.Windows.Forms.Label
      Me.lstCloakBlessType = New System.Windows.Forms.ComboBox
      Me.lblCloakDesc = New System.Windows.Forms.Label
      Me.Label51 = New System.Windows.Forms.Label
      Me.lstCloakName = New System.Windows.Forms.ComboBox
      Me.lblMaskDesc = New System.Windows.Forms.Label
      Me.Label44 = New System.Windows.Forms.Label
      Me.lstMaskName = New System.Windows.Forms.ComboBox
      Me.lblRing2Desc = New System.Windows.Forms.Label
      Me.lstRing2Refine = New System.Windows.Forms.ComboBox
      Me.Label50 = New System.Windows.Forms.Label
      Me.lstRing2Name = New System.Windows.Forms.ComboBox
      Me.lblRing1Desc = New System.Windows.Forms.Label
      Me.lstRing1Refine = New System.Windows.Forms.ComboBox
      Me.Label48 = New System.Windows.Forms.Label
      Me.lstRing1Name = New System.Windows.Forms.ComboBox
      Me.lblEar2Desc = New System.Windows.Forms.Label
      Me.lstEar2Refine = New System.Windows.Forms.ComboBox
      Me.Label46 = New System.Windows.Forms.Label
      Me.lstEar2Name = New System.Windows.Forms.ComboBox
      Me.lblEar1Desc = New System.Windows.Forms.Label
      Me.lstEar1Refine = New System.Windows.Forms.ComboBox
      Me.Label37 = New System.Windows.Forms.Label
      Me.lstEar1Name = New System.Windows.Forms.ComboBox
      Me.lblNecklaceDesc = New System.Windows.Forms.Label
      Me.lstNecklaceRefine = New System.Windows.Forms.ComboBox
      Me.Label22 = New System.Windows.Forms.Label
      Me.lstNecklaceName = New System.Windows.Forms.ComboBox
      Me.tabBuffPet = New System.Windows.Forms.TabPage
      Me.lblPetLevelFeed = New System.Windows.Forms.Label
      Me.Label61 = New System.Windows.Forms.Label
      Me.lblPetLevelTime = New System.Windows.Forms.Label
      Me.Label58 = New System.Windows.Forms.Label
      Me.Label57 = New System.Windows.Forms.Label
      Me.txtPetExp = New System.Windows.Forms.TextBox
      Me.cmdBuffPang = New System.Windows.Forms.Button
      Me.cmdBuffAss = New System.Windows.Forms.Button
      Me.cmdBuffRM = New System.Windows.Forms.Button
      Me.Label56 = New System.Windows.Forms.Label
      Me.Label47 = New System.Windows.Forms.Label
      Me.lstCSPetAwakenVal3 = New System.Windows.Forms.ComboBox
      Me.lstPetAwakenVal3 = New System.Windows.Forms.ComboBox
      Me.lstCSPetAwakenType3 = New System.Windows.Forms.ComboBox
      Me.lstCSPetAwakenVal2 = New System.Windows.Forms.ComboBox
      Me.lstPetAwakenType3 = New System.Windows.Forms.ComboBox
      Me.lstCSPetAwakenType2 = New System.Windows.Forms.ComboBox
      Me.lstPetAwakenVal2 = New System.Windows.Forms.ComboBox
      Me.lstCSPetAwakenVal1 = New System.Windows.Forms.ComboBox
      Me.lstPetAwakenType2 = New System.Windows.Forms.ComboBox
      Me.lstCSPetAwakenType1 = New System.Windows.Forms.ComboBox
      Me.lstPetAwakenVal1 = New System.Windows.Forms.ComboBox
      Me.lstPetAwakenType1 = New System.Windows.Forms.ComboBox
      Me.btnClearBuffs = New System.Windows.Forms.Button
      Me.btnOptimizeBuffs = New System.Windows.Forms.Button
      Me.lblBuffWarning = New System.Windows.Forms.Label
      Me.lblPetDesc = New System.Windows.Forms.Label
      Me.lstPetS = New System.Windows.Forms.ComboBox
      Me.lstPetA = New System.Windows.Forms.ComboBox
      Me.lstPetB = New System.Windows.Forms.ComboBox
      Me.lstPetC = New System.Windows.Forms.ComboBox
      Me.Label63 = New System.Windows.Forms.Label
      Me.lstPetD = New System.Windows.Forms.ComboBox
      Me.Label62 = New System.Windows.Forms.Label
      Me.lstPetName = New System.Windows.Forms.ComboBox
      Me.lblBuff14 = New System.Windows.Forms.Label
      Me.lstBuffLv14 = New System.Windows.Forms.ComboBox
      Me.lstBuff14 = New System.Windows.Forms.ComboBox
      Me.lblBuff13 = New System.Windows.Forms.Label
      Me.lstBuffLv13 = New System.Windows.Forms.ComboBox
      Me.lstBuff13 = New System.Windows.Forms.ComboBox
      Me.lblBuff12 = New System.Windows.Forms.Label
      Me.lstBuffLv12 = New System.Windows.Forms.ComboBox
      Me.lstBuff12 = New System.Windows.Forms.ComboBox
      Me.lblBuff11 = New System.Windows.Forms.Label
      Me.lstBuffLv11 = New System.Windows.Forms.ComboBox
      Me.lstBuff11 = New System.Windows.Forms.ComboBox
      Me.lblBuff10 = New System.Windows.Forms.Label
      Me.lstBuffLv10 = New System.Windows.Forms.ComboBox
      Me.lstBuff10 = New System.Windows.Forms.ComboBox
      Me.lblBuff9 = New System.Windows.Forms.Label
      Me.lstBuffLv9 = New System.Windows.Forms.ComboBox
      Me.lstBuff9 = New System.Windows.Forms.ComboBox
      Me.lblBuff8 = New System.Windows.Forms.Label
      Me.lstBuffLv8 = New System.Windows.Forms.ComboBox
      Me.lstBuff8 = New System.Windows.Forms.ComboBox
      Me.lblBuff7 = New System.Windows.Forms.Label
      Me.lstBuffLv7 = New System.Windows.Forms.ComboBox
      Me.lstBuff7 = New System.Windows.Forms.ComboBox
      Me.lblBuff6 = New System.Windows.Forms.Label
      Me.lstBuffLv6 = New System.Windows.Forms.ComboBox
      Me.lstBuff6 = New System.Windows.Forms.ComboBox
      Me.lblBuff5 = New System.Windows.Forms.Label
      Me.lstBuffLv5 = New System.Windows.Forms.ComboBox
      Me.lstBuff5 = New System.Windows.Forms.ComboBox
      Me.lblBuff4 = New System.Windows.Forms.Label
      Me.lstBuffLv4 = New System.Windows.Forms.ComboBox
      Me.lstBuff4 = New System.Windows.Forms.ComboBox
      Me.lblBuff3 = New System.Windows.Forms.Label
      Me.lstBuffLv3 = New System.Windows.Forms.ComboBox
      Me.lstBuff3 = New System.Windows.Forms.ComboBox
      Me.lblBuff2 = New System.Windows.Forms.Label
      Me.lstBuffLv2 = New System.Windows.Forms.ComboBox
      Me.lstBuff2 = New System.Windows.Forms.ComboBox
      Me.lblBuff1 = New System.Windows.Forms.Label
      Me.lstBuffLv1 = New System.Windows.Forms.ComboBox
      Me.Label23 = New System.Windows.Forms.Label
      Me.lstBuff1 = New System.Windows.Forms.ComboBox
      Me.tabLimited = New System.Windows.Forms.TabPage
      Me.chkPumpkin = New System.Windows.Forms.CheckBox
      Me.cmdHelpLink = New System.Windows.Forms.Button
      Me.txtLinkers = New System.Windows.Forms.NumericUpDown
      Me.lblLinkers = New System.Windows.Forms.Label
      Me.chkExpand = New System.Windows.Forms.CheckBox
      Me.chkLord = New System.Windows.Forms.CheckBox
      Me.chkSugar = New System.Windows.Forms.CheckBox
      Me.chkFlash = New System.Windows.Forms.CheckBox
      Me.chkFUN = New System.Windows.Forms.CheckBox
      Me.chkFOR = New System.Windows.Forms.CheckBox
      Me.chkFLY = New System.Windows.Forms.CheckBox
      Me.chkLinkAttack = New System.Windows.Forms.CheckBox
      Me.chkGrayCC = New System.Windows.Forms.CheckBox
      Me.chkWhiteCC = New System.Windows.Forms.CheckBox
      Me.chkPurpleCC = New System.Windows.Forms.CheckBox
      Me.chkYellowCC = New System.Windows.Forms.CheckBox
      Me.chkOrangeCC = New System.Windows.Forms.CheckBox
      Me.chkRedCC = New System.Windows.Forms.CheckBox
      Me.chkPinkCC = New System.Windows.Forms.CheckBox
      Me.chkBlueCC = New System.Windows.Forms.CheckBox
      Me.chkYellowBalloon = New System.Windows.Forms.CheckBox
      Me.chkGreenCC = New System.Windows.Forms.CheckBox
      Me.chkPinkBalloon = New System.Windows.Forms.CheckBox
      Me.chkBeauFL = New System.Windows.Forms.CheckBox
      Me.chkMedMotion = New System.Windows.Forms.CheckBox
      Me.chkSkyBlueCC = New System.Windows.Forms.CheckBox
      Me.chkBeauSM = New System.Windows.Forms.CheckBox
      Me.chkMedMP = New System.Windows.Forms.CheckBox
      Me.chkMedASpd = New System.Windows.Forms.CheckBox
      Me.chkBlueBalloon = New System.Windows.Forms.CheckBox
      Me.chkMedCritDmg = New System.Windows.Forms.CheckBox
      Me.chkBeauDK = New System.Windows.Forms.CheckBox
      Me.chkMedCritRate = New System.Windows.Forms.CheckBox
      Me.chkMedResist = New System.Windows.Forms.CheckBox
      Me.chkSMedDef = New System.Windows.Forms.CheckBox
      Me.chkMedHitRate = New System.Windows.Forms.CheckBox
      Me.chkMedDef = New System.Windows.Forms.CheckBox
      Me.chkMedEvade = New System.Windows.Forms.CheckBox
      Me.chkSMedDEX = New System.Windows.Forms.CheckBox
      Me.chkMedINT = New System.Windows.Forms.CheckBox
      Me.chkSMedINT = New System.Windows.Forms.CheckBox
      Me.chkMedMAtk = New System.Windows.Forms.CheckBox
      Me.chkVelocity = New System.Windows.Forms.CheckBox
      Me.chkHamstern = New System.Windows.Forms.CheckBox
      Me.chkMedSTR = New System.Windows.Forms.CheckBox
      Me.chkSMedSTR = New System.Windows.Forms.CheckBox
      Me.chkMedSTA = New System.Windows.Forms.CheckBox
      Me.chkSMedSTA = New System.Windows.Forms.CheckBox
      Me.chkMedDEX = New System.Windows.Forms.CheckBox
      Me.chkUpcut = New System.Windows.Forms.CheckBox
      Me.chkAmp3 = New System.Windows.Forms.CheckBox
      Me.chkAmp2 = New System.Windows.Forms.CheckBox
      Me.chkAmp1 = New System.Windows.Forms.CheckBox
      Me.chkTicket = New System.Windows.Forms.CheckBox
      Me.chkEel = New System.Windows.Forms.CheckBox
      Me.tabAbout = New System.Windows.Forms.TabPage
      Me.TextBox1 = New System.Windows.Forms.TextBox
      Me.txtAbout = New System.Windows.Forms.TextBox
      Me.chkAllItems = New System.Windows.Forms.CheckBox
      Me.Label1 = New System.Windows.Forms.Label
      Me.chkAllTimed = New System.Windows.Forms.CheckBox
      Me.chkAllBonuses = New System.Windows.Forms.CheckBox
      Me.txtOut = New System.Windows.Forms.TextBox
      Me.splOutput = New System.Windows.Forms.SplitContainer
      Me.lstMobs = New System.Windows.Forms.ComboBox
      Me.lstSort = New System.Windows.Forms.ComboBox
      Me.lstMobType = New System.Windows.Forms.ComboBox
      Me.lstMobDanger = New System.Windows.Forms.ComboBox
      Me.Label2 = New System.Windows.Forms.Label
      Me.txtMob = New System.Windows.Forms.TextBox
      Me.ComboBox4 = New System.Windows.Forms.ComboBox
      Me.Label17 = New System.Windows.Forms.Label
      Me.ComboBox5 = New System.Windows.Forms.ComboBox
      Me.Label18 = New System.Windows.Forms.Label
      Me.ComboBox6 = New System.Windows.Forms.ComboBox
      Me.tabManBonus = New System.Windows.Forms.TabPage
      Me.lblBonus = New System.Windows.Forms.Label
      Me.txtBonus = New System.Windows.Forms.TextBox
      Me.cmdApplyBonus = New System.Windows.Forms.Button
      Me.tabSections.SuspendLayout()
      Me.tabIntro.SuspendLayout()
      CType(Me.picGraphic, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.tabCharacter.SuspendLayout()
      CType(Me.nudDanger, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.tabHands.SuspendLayout()
      Me.tabArmor.SuspendLayout()
      Me.tabAccessories.SuspendLayout()
      Me.tabBuffPet.SuspendLayout()
      Me.tabLimited.SuspendLayout()
      CType(Me.txtLinkers, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.tabAbout.SuspendLayout()
      Me.splOutput.Panel1.SuspendLayout()
      Me.splOutput.Panel2.SuspendLayout()
      Me.splOutput.SuspendLayout()
      Me.tabManBonus.SuspendLayout()
      Me.SuspendLayout()
      '
      'tabSections
      '
      Me.tabSections.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.tabSections.Controls.Add(Me.tabIntro)
      Me.tabSections.Controls.Add(Me.tabCharacter)
      Me.tabSections.Controls.Add(Me.tabHands)
      Me.tabSections.Controls.Add(Me.tabArmor)
      Me.tabSections.Controls.Add(Me.tabAccessories)
      Me.tabSections.Controls.Add(Me.tabBuffPet)
      Me.tabSections.Controls.Add(Me.tabLimited)
      Me.tabSections.Controls.Add(Me.tabManBonus)
      Me.tabSections.Controls.Add(Me.tabAbout)
      Me.tabSections.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.tabSections.Location = New System.Drawing.Point(1, 1)
      Me.tabSections.Name = "tabSections"
      Me.tabSections.SelectedIndex = 0
      Me.tabSections.Size = New System.Drawing.Size(580, 666)
      Me.tabSections.TabIndex = 0
      '
      'tabIntro
      '
      Me.tabIntro.Controls.Add(Me.cmdDebug)
      Me.tabIntro.Controls.Add(Me.txtName)
      Me.tabIntro.Controls.Add(Me.lstServer)
      Me.tabIntro.Controls.Add(Me.cmdSave)
      Me.tabIntro.Controls.Add(Me.lstCharDummy)
      Me.tabIntro.Controls.Add(Me.Label55)
      Me.tabIntro.Controls.Add(Me.btnLoadCode)
      Me.tabIntro.Controls.Add(Me.lblCodeWarning)
      Me.tabIntro.Controls.Add(Me.lnkUpdates)
      Me.tabIntro.Controls.Add(Me.picGraphic)
      Me.tabIntro.Controls.Add(Me.Label7)
      Me.tabIntro.Controls.Add(Me.txtLink)
      Me.tabIntro.Controls.Add(Me.lstCharacters)
      Me.tabIntro.Controls.Add(Me.Label6)
      Me.tabIntro.Controls.Add(Me.Label5)
      Me.tabIntro.Controls.Add(Me.LinkLabel2)
      Me.tabIntro.Controls.Add(Me.LinkLabel1)
      Me.tabIntro.Controls.Add(Me.lnkThread)
      Me.tabIntro.Controls.Add(Me.Label4)
      Me.tabIntro.Controls.Add(Me.txtCharacterCode)
      Me.tabIntro.Controls.Add(Me.Label3)
      Me.tabIntro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.tabIntro.Location = New System.Drawing.Point(4, 22)
      Me.tabIntro.Name = "tabIntro"
      Me.tabIntro.Padding = New System.Windows.Forms.Padding(3)
      Me.tabIntro.Size = New System.Drawing.Size(572, 640)
      Me.tabIntro.TabIndex = 0
      Me.tabIntro.Text = "Introduction"
      Me.tabIntro.UseVisualStyleBackColor = True
      '
      'cmdDebug
      '
      Me.cmdDebug.Location = New System.Drawing.Point(493, 376)
      Me.cmdDebug.Name = "cmdDebug"
      Me.cmdDebug.Size = New System.Drawing.Size(36, 23)
      Me.cmdDebug.TabIndex = 85
      Me.cmdDebug.Text = "*"
      Me.cmdDebug.UseVisualStyleBackColor = True
      Me.cmdDebug.Visible = False
      '
      'txtName
      '
      Me.txtName.FormattingEnabled = True
      Me.txtName.Location = New System.Drawing.Point(158, 559)
      Me.txtName.Name = "txtName"
      Me.txtName.Size = New System.Drawing.Size(134, 21)
      Me.txtName.TabIndex = 83
      Me.txtName.Text = "Character Name"
      '
      'lstServer
      '
      Me.lstServer.AllowDrop = True
      Me.lstServer.FormattingEnabled = True
      Me.lstServer.Items.AddRange(New Object() {"Clockworks", "Glaphan", "Mushpoie", "Kern", "Mia", "Aibatt", "Lawolf", "Demian (PK)"})
      Me.lstServer.Location = New System.Drawing.Point(298, 559)
      Me.lstServer.Name = "lstServer"
      Me.lstServer.Size = New System.Drawing.Size(94, 21)
      Me.lstServer.TabIndex = 84
      '
      'cmdSave
      '
      Me.cmdSave.Location = New System.Drawing.Point(479, 559)
      Me.cmdSave.Name = "cmdSave"
      Me.cmdSave.Size = New System.Drawing.Size(75, 23)
      Me.cmdSave.TabIndex = 86
      Me.cmdSave.Text = "Save Code"
      Me.cmdSave.UseVisualStyleBackColor = True
      '
      'lstCharDummy
      '
      Me.lstCharDummy.FormattingEnabled = True
      Me.lstCharDummy.Location = New System.Drawing.Point(529, 457)
      Me.lstCharDummy.Name = "lstCharDummy"
      Me.lstCharDummy.Size = New System.Drawing.Size(33, 21)
      Me.lstCharDummy.TabIndex = 80
      Me.lstCharDummy.Visible = False
      '
      'Label55
      '
      Me.Label55.AutoSize = True
      Me.Label55.Location = New System.Drawing.Point(18, 405)
      Me.Label55.Name = "Label55"
      Me.Label55.Size = New System.Drawing.Size(290, 13)
      Me.Label55.TabIndex = 79
      Me.Label55.Text = "You can also join us on IRC by entering #flyff on SwiftIRC."
      '
      'btnLoadCode
      '
      Me.btnLoadCode.Location = New System.Drawing.Point(398, 559)
      Me.btnLoadCode.Name = "btnLoadCode"
      Me.btnLoadCode.Size = New System.Drawing.Size(75, 23)
      Me.btnLoadCode.TabIndex = 85
      Me.btnLoadCode.Text = "Load Code"
      Me.btnLoadCode.UseVisualStyleBackColor = True
      '
      'lblCodeWarning
      '
      Me.lblCodeWarning.AutoSize = True
      Me.lblCodeWarning.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblCodeWarning.ForeColor = System.Drawing.Color.Red
      Me.lblCodeWarning.Location = New System.Drawing.Point(10, 613)
      Me.lblCodeWarning.Name = "lblCodeWarning"
      Me.lblCodeWarning.Size = New System.Drawing.Size(48, 16)
      Me.lblCodeWarning.TabIndex = 77
      Me.lblCodeWarning.Text = "Errors"
      '
      'lnkUpdates
      '
      Me.lnkUpdates.AutoSize = True
      Me.lnkUpdates.Location = New System.Drawing.Point(395, 621)
      Me.lnkUpdates.Name = "lnkUpdates"
      Me.lnkUpdates.Size = New System.Drawing.Size(159, 13)
      Me.lnkUpdates.TabIndex = 17
      Me.lnkUpdates.TabStop = True
      Me.lnkUpdates.Text = "Click here to check for updates!"
      '
      'picGraphic
      '
      Me.picGraphic.Image = CType(resources.GetObject("picGraphic.Image"), System.Drawing.Image)
      Me.picGraphic.Location = New System.Drawing.Point(11, 13)
      Me.picGraphic.Name = "picGraphic"
      Me.picGraphic.Size = New System.Drawing.Size(551, 206)
      Me.picGraphic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
      Me.picGraphic.TabIndex = 16
      Me.picGraphic.TabStop = False
      '
      'Label7
      '
      Me.Label7.AutoSize = True
      Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label7.Location = New System.Drawing.Point(10, 581)
      Me.Label7.Name = "Label7"
      Me.Label7.Size = New System.Drawing.Size(105, 13)
      Me.Label7.TabIndex = 15
      Me.Label7.Text = "Character Web Link:"
      '
      'txtLink
      '
      Me.txtLink.AutoEllipsis = True
      Me.txtLink.Location = New System.Drawing.Point(18, 594)
      Me.txtLink.Name = "txtLink"
      Me.txtLink.Size = New System.Drawing.Size(536, 19)
      Me.txtLink.TabIndex = 14
      '
      'lstCharacters
      '
      Me.lstCharacters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.lstCharacters.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lstCharacters.Location = New System.Drawing.Point(10, 457)
      Me.lstCharacters.Name = "lstCharacters"
      Me.lstCharacters.Size = New System.Drawing.Size(513, 21)
      Me.lstCharacters.TabIndex = 13
      '
      'Label6
      '
      Me.Label6.AutoSize = True
      Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label6.Location = New System.Drawing.Point(10, 441)
      Me.Label6.Name = "Label6"
      Me.Label6.Size = New System.Drawing.Size(105, 13)
      Me.Label6.TabIndex = 11
      Me.Label6.Text = "Character Selection:"
      '
      'Label5
      '
      Me.Label5.AutoSize = True
      Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label5.Location = New System.Drawing.Point(10, 485)
      Me.Label5.Name = "Label5"
      Me.Label5.Size = New System.Drawing.Size(87, 13)
      Me.Label5.TabIndex = 10
      Me.Label5.Text = "Character Code:"
      '
      'LinkLabel2
      '
      Me.LinkLabel2.AutoSize = True
      Me.LinkLabel2.Location = New System.Drawing.Point(192, 428)
      Me.LinkLabel2.Name = "LinkLabel2"
      Me.LinkLabel2.Size = New System.Drawing.Size(139, 13)
      Me.LinkLabel2.TabIndex = 9
      Me.LinkLabel2.TabStop = True
      Me.LinkLabel2.Text = "irc://irc.synergyirc.net/flyff"
      '
      'LinkLabel1
      '
      Me.LinkLabel1.AutoSize = True
      Me.LinkLabel1.Location = New System.Drawing.Point(27, 428)
      Me.LinkLabel1.Name = "LinkLabel1"
      Me.LinkLabel1.Size = New System.Drawing.Size(159, 13)
      Me.LinkLabel1.TabIndex = 9
      Me.LinkLabel1.TabStop = True
      Me.LinkLabel1.Text = "http://community-chat.example/"
      '
      'lnkThread
      '
      Me.lnkThread.AutoSize = True
      Me.lnkThread.Location = New System.Drawing.Point(27, 387)
      Me.lnkThread.Name = "lnkThread"
      Me.lnkThread.Size = New System.Drawing.Size(310, 13)
      Me.lnkThread.TabIndex = 9
      Me.lnkThread.TabStop = True
      Me.lnkThread.Text = "http://flyff-forum.gpotato.com/viewtopic.php?f=12&t=2646602"
      '
      'Label4
      '
      Me.Label4.AutoSize = True
      Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label4.Location = New System.Drawing.Point(18, 242)
      Me.Label4.Name = "Label4"
      Me.Label4.Size = New System.Drawing.Size(525, 117)
      Me.Label4.TabIndex = 8
      Me.Label4.Text = resources.GetString("Label4.Text")
      '
      'txtCharacterCode
      '
      Me.txtCharacterCode.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.txtCharacterCode.Location = New System.Drawing.Point(10, 501)
      Me.txtCharacterCode.Multiline = True
      Me.txtCharacterCode.Name = "txtCharacterCode"
      Me.txtCharacterCode.Size = New System.Drawing.Size(544, 56)
      Me.txtCharacterCode.TabIndex = 7
      '
      'Label3
      '
      Me.Label3.AutoSize = True
      Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label3.Location = New System.Drawing.Point(7, 229)
      Me.Label3.Name = "Label3"
      Me.Label3.Size = New System.Drawing.Size(343, 13)
      Me.Label3.TabIndex = 0
      Me.Label3.Text = "Welcome to the offline version of Flyff Character  Simulator "
      '
      'tabCharacter
      '
      Me.tabCharacter.Controls.Add(Me.cmdMaxSkV)
      Me.tabCharacter.Controls.Add(Me.cmdMaxSkS)
      Me.tabCharacter.Controls.Add(Me.cmdMaxSkF)
      Me.tabCharacter.Controls.Add(Me.nudDanger)
      Me.tabCharacter.Controls.Add(Me.btnOptimizeStats)
      Me.tabCharacter.Controls.Add(Me.lblSkillWarning)
      Me.tabCharacter.Controls.Add(Me.Label14)
      Me.tabCharacter.Controls.Add(Me.lblStatWarning)
      Me.tabCharacter.Controls.Add(Me.lstSkillE2)
      Me.tabCharacter.Controls.Add(Me.lstSkillE1)
      Me.tabCharacter.Controls.Add(Me.Label13)
      Me.tabCharacter.Controls.Add(Me.lstSkillS21)
      Me.tabCharacter.Controls.Add(Me.lstSkillS20)
      Me.tabCharacter.Controls.Add(Me.lstSkillS19)
      Me.tabCharacter.Controls.Add(Me.lstSkillS18)
      Me.tabCharacter.Controls.Add(Me.lstSkillS17)
      Me.tabCharacter.Controls.Add(Me.lstSkillS16)
      Me.tabCharacter.Controls.Add(Me.lstSkillS15)
      Me.tabCharacter.Controls.Add(Me.lstSkillS14)
      Me.tabCharacter.Controls.Add(Me.lstSkillS13)
      Me.tabCharacter.Controls.Add(Me.lstSkillS12)
      Me.tabCharacter.Controls.Add(Me.lstSkillS11)
      Me.tabCharacter.Controls.Add(Me.lstSkillS10)
      Me.tabCharacter.Controls.Add(Me.lstSkillS9)
      Me.tabCharacter.Controls.Add(Me.lstSkillS8)
      Me.tabCharacter.Controls.Add(Me.lstSkillS7)
      Me.tabCharacter.Controls.Add(Me.lstSkillS6)
      Me.tabCharacter.Controls.Add(Me.lstSkillS5)
      Me.tabCharacter.Controls.Add(Me.lstSkillS4)
      Me.tabCharacter.Controls.Add(Me.lstSkillS3)
      Me.tabCharacter.Controls.Add(Me.lstSkillS2)
      Me.tabCharacter.Controls.Add(Me.lstSkillS1)
      Me.tabCharacter.Controls.Add(Me.Label12)
      Me.tabCharacter.Controls.Add(Me.lstSkillF18)
      Me.tabCharacter.Controls.Add(Me.lstSkillF17)
      Me.tabCharacter.Controls.Add(Me.lstSkillF16)
      Me.tabCharacter.Controls.Add(Me.lstSkillF15)
      Me.tabCharacter.Controls.Add(Me.lstSkillF14)
      Me.tabCharacter.Controls.Add(Me.lstSkillF13)
      Me.tabCharacter.Controls.Add(Me.lstSkillF12)
      Me.tabCharacter.Controls.Add(Me.lstSkillF11)
      Me.tabCharacter.Controls.Add(Me.lstSkillF10)
      Me.tabCharacter.Controls.Add(Me.lstSkillF9)
      Me.tabCharacter.Controls.Add(Me.lstSkillF8)
      Me.tabCharacter.Controls.Add(Me.lstSkillF7)
      Me.tabCharacter.Controls.Add(Me.lstSkillF6)
      Me.tabCharacter.Controls.Add(Me.lstSkillF5)
      Me.tabCharacter.Controls.Add(Me.lstSkillF4)
      Me.tabCharacter.Controls.Add(Me.lstSkillF3)
      Me.tabCharacter.Controls.Add(Me.lstSkillF2)
      Me.tabCharacter.Controls.Add(Me.lstSkillF1)
      Me.tabCharacter.Controls.Add(Me.Label11)
      Me.tabCharacter.Controls.Add(Me.lstSkillV3)
      Me.tabCharacter.Controls.Add(Me.lstSkillV2)
      Me.tabCharacter.Controls.Add(Me.lstSkillV1)
      Me.tabCharacter.Controls.Add(Me.Label10)
      Me.tabCharacter.Controls.Add(Me.lstINT)
      Me.tabCharacter.Controls.Add(Me.lstDEX)
      Me.tabCharacter.Controls.Add(Me.lstSTA)
      Me.tabCharacter.Controls.Add(Me.lstSTR)
      Me.tabCharacter.Controls.Add(Me.Label9)
      Me.tabCharacter.Controls.Add(Me.lstHero)
      Me.tabCharacter.Controls.Add(Me.lstJob)
      Me.tabCharacter.Controls.Add(Me.lstLevel)
      Me.tabCharacter.Controls.Add(Me.lstGender)
      Me.tabCharacter.Controls.Add(Me.Label8)
      Me.tabCharacter.Controls.Add(Me.Label34)
      Me.tabCharacter.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.tabCharacter.Location = New System.Drawing.Point(4, 22)
      Me.tabCharacter.Name = "tabCharacter"
      Me.tabCharacter.Padding = New System.Windows.Forms.Padding(3)
      Me.tabCharacter.Size = New System.Drawing.Size(572, 640)
      Me.tabCharacter.TabIndex = 1
      Me.tabCharacter.Text = "Base Character"
      Me.tabCharacter.UseVisualStyleBackColor = True
      '
      'cmdMaxSkV
      '
      Me.cmdMaxSkV.Location = New System.Drawing.Point(127, 161)
      Me.cmdMaxSkV.Name = "cmdMaxSkV"
      Me.cmdMaxSkV.Size = New System.Drawing.Size(61, 21)
      Me.cmdMaxSkV.TabIndex = 82
      Me.cmdMaxSkV.Text = "max"
      Me.cmdMaxSkV.UseVisualStyleBackColor = True
      '
      'cmdMaxSkS
      '
      Me.cmdMaxSkS.Location = New System.Drawing.Point(127, 379)
      Me.cmdMaxSkS.Name = "cmdMaxSkS"
      Me.cmdMaxSkS.Size = New System.Drawing.Size(61, 21)
      Me.cmdMaxSkS.TabIndex = 82
      Me.cmdMaxSkS.Text = "max"
      Me.cmdMaxSkS.UseVisualStyleBackColor = True
      '
      'cmdMaxSkF
      '
      Me.cmdMaxSkF.Location = New System.Drawing.Point(127, 215)
      Me.cmdMaxSkF.Name = "cmdMaxSkF"
      Me.cmdMaxSkF.Size = New System.Drawing.Size(61, 21)
      Me.cmdMaxSkF.TabIndex = 82
      Me.cmdMaxSkF.Text = "max"
      Me.cmdMaxSkF.UseVisualStyleBackColor = True
      '
      'nudDanger
      '
      Me.nudDanger.Increment = New Decimal(New Integer() {10, 0, 0, 0})
      Me.nudDanger.Location = New System.Drawing.Point(190, 91)
      Me.nudDanger.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
      Me.nudDanger.Name = "nudDanger"
      Me.nudDanger.Size = New System.Drawing.Size(54, 21)
      Me.nudDanger.TabIndex = 81
      Me.nudDanger.Value = New Decimal(New Integer() {100, 0, 0, 0})
      '
      'btnOptimizeStats
      '
      Me.btnOptimizeStats.Location = New System.Drawing.Point(25, 90)
      Me.btnOptimizeStats.Name = "btnOptimizeStats"
      Me.btnOptimizeStats.Size = New System.Drawing.Size(163, 23)
      Me.btnOptimizeStats.TabIndex = 79
      Me.btnOptimizeStats.Text = "Optimize against monster!"
      Me.btnOptimizeStats.UseVisualStyleBackColor = True
      '
      'lblSkillWarning
      '
      Me.lblSkillWarning.AutoSize = True
      Me.lblSkillWarning.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblSkillWarning.ForeColor = System.Drawing.Color.Red
      Me.lblSkillWarning.Location = New System.Drawing.Point(10, 609)
      Me.lblSkillWarning.Name = "lblSkillWarning"
      Me.lblSkillWarning.Size = New System.Drawing.Size(48, 16)
      Me.lblSkillWarning.TabIndex = 78
      Me.lblSkillWarning.Text = "Errors"
      '
      'Label14
      '
      Me.Label14.AutoSize = True
      Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label14.ForeColor = System.Drawing.Color.Red
      Me.Label14.Location = New System.Drawing.Point(286, 375)
      Me.Label14.Name = "Label14"
      Me.Label14.Size = New System.Drawing.Size(0, 16)
      Me.Label14.TabIndex = 77
      '
      'lblStatWarning
      '
      Me.lblStatWarning.AutoSize = True
      Me.lblStatWarning.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblStatWarning.ForeColor = System.Drawing.Color.Red
      Me.lblStatWarning.Location = New System.Drawing.Point(7, 118)
      Me.lblStatWarning.Name = "lblStatWarning"
      Me.lblStatWarning.Size = New System.Drawing.Size(48, 16)
      Me.lblStatWarning.TabIndex = 76
      Me.lblStatWarning.Text = "Errors"
      '
      'lstSkillE2
      '
      Me.lstSkillE2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.lstSkillE2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lstSkillE2.Location = New System.Drawing.Point(194, 585)
      Me.lstSkillE2.Name = "lstSkillE2"
      Me.lstSkillE2.Size = New System.Drawing.Size(178, 21)
      Me.lstSkillE2.TabIndex = 75
      '
      'lstSkillE1
      '
      Me.lstSkillE1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.lstSkillE1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lstSkillE1.Location = New System.Drawing.Point(10, 585)
      Me.lstSkillE1.Name = "lstSkillE1"
      Me.lstSkillE1.Size = New System.Drawing.Size(178, 21)
      Me.lstSkillE1.TabIndex = 74
      '
      'Label13
      '
      Me.Label13.AutoSize = True
      Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label13.Location = New System.Drawing.Point(10, 569)
      Me.Label13.Name = "Label13"
      Me.Label13.Size = New System.Drawing.Size(56, 13)
      Me.Label13.TabIndex = 73
      Me.Label13.Text = "Elite Skills:"
      '
      'lstSkillS21
      '
      Me.lstSkillS21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.lstSkillS21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lstSkillS21.Location = New System.Drawing.Point(378, 541)
      Me.lstSkillS21.Name = "lstSkillS21"
      Me.lstSkillS21.Size = New System.Drawing.Size(178, 21)
      Me.lstSkillS21.TabIndex = 72
      '
      'lstSkillS20
      '
      Me.lstSkillS20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.lstSkillS20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lstSkillS20.Location = New System.Drawing.Point(194, 541)
      Me.lstSkillS20.Name = "lstSkillS20"
      Me.lstSkillS20.Size = New System.Drawing.Size(178, 21)
      Me.lstSkillS20.TabIndex = 71
      '
      'lstSkillS19
      '
      Me.lstSkillS19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.lstSkillS19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lstSkillS19.Location = New System.Drawing.Point(10, 541)
      Me.lstSkillS19.Name = "lstSkillS19"
      Me.lstSkillS19.Size = New System.Drawing.Size(178, 21)
      Me.lstSkillS19.TabIndex = 70
      '
      'lstSkillS18
      '
      Me.lstSkillS18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.lstSkillS18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lstSkillS18.Location = New System.Drawing.Point(378, 518)
      Me.lstSkillS18.Name = "lstSkillS18"
      Me.lstSkillS18.Size = New System.Drawing.Size(178, 21)
      Me.lstSkillS18.TabIndex = 69
      '
      'lstSkillS17
      '
      Me.lstSkillS17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.lstSkillS17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lstSkillS17.Location = New System.Drawing.Point(194, 518)
      Me.lstSkillS17.Name = "lstSkillS17"
      Me.lstSkillS17.Size = New System.Drawing.Size(178, 21)
      Me.lstSkillS17.TabIndex = 68
      '
      'lstSkillS16
      '
      Me.lstSkillS16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.lstSkillS16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lstSkillS16.Location = New System.Drawing.Point(10, 518)
      Me.lstSkillS16.Name = "lstSkillS16"
      Me.lstSkillS16.Size = New System.Drawing.Size(178, 21)
      InitializeComponentPart2()
      InitializeComponentPart3()
      InitializeComponentPart4()
      InitializeComponentPart5()
      InitializeComponentPart6()
      InitializeComponentPart7()
    End Sub

End Class
