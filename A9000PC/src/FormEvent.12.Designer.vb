Partial Class FormEvent
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxEventSelection151 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection163 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection162 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection161 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection173 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection172 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection171 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection183 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection182 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection181 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection193 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection192 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection191 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection203 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection202 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection201 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection211 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection221 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection231 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection241 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection251 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection261 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection271 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection281 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection291 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection301 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection311 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection321 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection244 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection234 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection224 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection214 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection324 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection314 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection304 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection294 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection284 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection274 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection264 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection254 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection213 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEventSelection212 As System.Windows.Forms.ComboBox
End Class
