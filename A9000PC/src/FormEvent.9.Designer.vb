Partial Class FormEvent
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxBusyInput4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput32 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput31 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput27 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut10 As System.Windows.Forms.ComboBox
End Class
