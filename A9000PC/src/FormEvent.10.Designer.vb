Partial Class FormEvent
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxSyncOut9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut32 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut31 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut27 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxPowerOn As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection011 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection024 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection044 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection034 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection064 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection054 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection084 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection074 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection164 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection154 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection144 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection134 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection124 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection114 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection104 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection094 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection204 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection194 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection184 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection174 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection012 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection013 As System.Windows.Forms.ComboBox
End Class
