''' <summary>
''' EQ row type codes as FormEqOut names them. They are the same values as the TYPE_ constants of
''' ClassEqWorkData and the indexes of the Type combo items (Through, Peq, Hpf6dB, Lpf6dB).
''' </summary>
Public Class ClassEqFormatData
    Public Const TYPE_THROUGH As Integer = ClassEqWorkData.TYPE_THROUGH
    Public Const TYPE_PEQ As Integer = ClassEqWorkData.TYPE_PEQ
    Public Const TYPE_HPF6DB As Integer = ClassEqWorkData.TYPE_HIGHPASS
    Public Const TYPE_LPF6DB As Integer = ClassEqWorkData.TYPE_LOWPASS
End Class
