Partial Class frmSim
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "


    Friend WithEvents lstSecSockVal3 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecSockType3 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecSockVal2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecSockType2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecSockVal1 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecSockType1 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecAwakeVal3 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecAwakeType3 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecAwakeVal2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecAwakeType2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecAwakeVal1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lstSecAwakeType1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lstSecEleRefine As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecEleType As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecStatVal2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecStatType2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecStatVal1 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSecStatType1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lstSecRefine As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lstSecName As System.Windows.Forms.ComboBox
    Friend WithEvents lblPriWarning As System.Windows.Forms.Label
    Friend WithEvents lblPriDesc As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lstPriSockVal5 As System.Windows.Forms.ComboBox
    Friend WithEvents lstPriSockType5 As System.Windows.Forms.ComboBox
    Friend WithEvents lstPriSockVal4 As System.Windows.Forms.ComboBox
    Friend WithEvents lstPriSockType4 As System.Windows.Forms.ComboBox
    Friend WithEvents lstPriSockVal3 As System.Windows.Forms.ComboBox
    Friend WithEvents lstPriSockType3 As System.Windows.Forms.ComboBox
    Friend WithEvents lstPriSockVal2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstPriSockType2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSuitWarning As System.Windows.Forms.Label
    Friend WithEvents lblSuitDesc As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lstSuitSockVal4 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitSockType4 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitSockVal3 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitSockType3 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitSockVal2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitSockType2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitSockVal1 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitSockType1 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitAwakeVal3 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitAwakeType3 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitAwakeVal2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitAwakeType2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstSuitAwakeVal1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lstSuitAwakeType1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lstSuitEleRefine As System.Windows.Forms.ComboBox
#End Region
End Class
