Partial Class FormEvent
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxEventSelection014 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection023 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection022 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection021 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection033 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection032 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection031 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection043 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection042 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection041 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection053 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection052 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection051 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection063 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection062 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection061 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection073 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection072 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection071 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection083 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection082 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection081 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection093 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection092 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection091 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection103 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection102 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection101 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection113 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection112 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection111 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection123 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection122 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection121 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection133 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection132 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection131 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection143 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection142 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection141 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection153 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection152 As System.Windows.Forms.ComboBox
End Class
