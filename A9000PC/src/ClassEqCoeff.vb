''' <summary>
''' Response of one EQ row for the filter graph. A Calculate method sets the coefficients of one
''' digital biquad at SAMPLING_FREQ (normalised so a0 = 1); GetDb then gives its magnitude at a
''' frequency. The graph sums the dB of the rows, which cascades them.
''' </summary>
Public Class ClassEqCoeff
    ''' <summary> Sampling rate in Hz the filters are designed for. </summary>
    Private Const SAMPLING_FREQ As Double = 48000

    Private m_B0 As Double
    Private m_B1 As Double
    Private m_B2 As Double
    Private m_A1 As Double
    Private m_A2 As Double

    Public Sub New()
        Me.CalculateThrough()
    End Sub

    ''' <summary>
    ''' A flat response: 0 dB at every frequency.
    ''' </summary>
    Public Sub CalculateThrough()
        m_B0 = 1
        m_B1 = 0
        m_B2 = 0
        m_A1 = 0
        m_A2 = 0
    End Sub

    ''' <summary>
    ''' Peaking EQ (bilinear-transform design with bandwidth set by q): gain dB at freq, 0 dB far
    ''' from it. A bypassed band is flat.
    ''' </summary>
    Public Sub CalculatePeq(ByVal freq As Double, ByVal gain As Double, ByVal q As Double, ByVal bypass As Boolean)
        Dim a As Double
        Dim w0 As Double
        Dim alpha As Double
        Dim a0 As Double

        If bypass Then
            Me.CalculateThrough()
            Exit Sub
        End If

        a = Math.Pow(10, gain / 40)
        w0 = 2 * Math.PI * freq / SAMPLING_FREQ
        alpha = Math.Sin(w0) / (2 * q)

        a0 = 1 + (alpha / a)
        m_B0 = (1 + (alpha * a)) / a0
        m_B1 = (-2 * Math.Cos(w0)) / a0
        m_B2 = (1 - (alpha * a)) / a0
        m_A1 = (-2 * Math.Cos(w0)) / a0
        m_A2 = (1 - (alpha / a)) / a0
    End Sub

    ''' <summary>
    ''' First-order (6 dB/oct) high-pass, -3 dB at freq. A bypassed filter is flat.
    ''' </summary>
    Public Sub CalculateHpf6(ByVal freq As Double, ByVal bypass As Boolean)
        Dim k As Double

        If bypass Then
            Me.CalculateThrough()
            Exit Sub
        End If

        k = Math.Tan(Math.PI * freq / SAMPLING_FREQ)

        m_B0 = 1 / (1 + k)
        m_B1 = -1 / (1 + k)
        m_B2 = 0
        m_A1 = (k - 1) / (k + 1)
        m_A2 = 0
    End Sub

    ''' <summary>
    ''' First-order (6 dB/oct) low-pass, -3 dB at freq. A bypassed filter is flat.
    ''' </summary>
    Public Sub CalculateLpf6(ByVal freq As Double, ByVal bypass As Boolean)
        Dim k As Double

        If bypass Then
            Me.CalculateThrough()
            Exit Sub
        End If

        k = Math.Tan(Math.PI * freq / SAMPLING_FREQ)

        m_B0 = k / (1 + k)
        m_B1 = k / (1 + k)
        m_B2 = 0
        m_A1 = (k - 1) / (k + 1)
        m_A2 = 0
    End Sub

    ''' <summary>
    ''' Magnitude in dB of the last calculated filter at freq Hz: |H(e^jw)| with w = 2 pi freq /
    ''' SAMPLING_FREQ.
    ''' </summary>
    Public Function GetDb(ByVal freq As Double) As Double
        Dim w As Double
        Dim nr As Double
        Dim ni As Double
        Dim dr As Double
        Dim di As Double

        w = 2 * Math.PI * freq / SAMPLING_FREQ

        nr = m_B0 + (m_B1 * Math.Cos(w)) + (m_B2 * Math.Cos(2 * w))
        ni = (m_B1 * Math.Sin(w)) + (m_B2 * Math.Sin(2 * w))
        dr = 1 + (m_A1 * Math.Cos(w)) + (m_A2 * Math.Cos(2 * w))
        di = (m_A1 * Math.Sin(w)) + (m_A2 * Math.Sin(2 * w))

        GetDb = 10 * Math.Log10(((nr * nr) + (ni * ni)) / ((dr * dr) + (di * di)))
    End Function
End Class
