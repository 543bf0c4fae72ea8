' Exposes the shared set data and rebuilds the twelve CIN labels in the busy-input list for one
' event, marking CINs the set data reports as reserved.
Imports VB = Microsoft.VisualBasic
Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form

    #Region "プロパティ"

    ' セットデータプロパティ
    Public Property SetData() As ClassSetData
        Get
            Return m_SetData
        End Get
        Set(ByVal Value As ClassSetData)
            m_SetData = Value
        End Set
    End Property

#End Region

#Region "ユーザー定義関数"

    ' 発生中入力項目を更新
    '   インデックス１に対するBusy CIN名称を更新します。
    Private Sub UpdateBusyInputItems(ByVal idx As Integer)
        Dim i As Integer
        Dim Res As System.Resources.ResourceManager
        Dim s As String

        ' インデックス１によってパラメータチェック
        If idx < 0 Or idx > 31 Then
            ' Any index outside 0 to 31 leaves the list unchanged.
            Return
        End If

        ' リソースの取得
        Res = GetMessageResource()

        For i = 0 To 11

            ' CIN名称の作成
            s = Res.GetString("Cin" + (i + 1).ToString)

            ' BusyINとCINの重複チェック
            If m_SetData.Events(idx).BusyInput - 2 <> i Then

                If m_SetData.CheckReservedCin(i) Then
                    ' イニシャルオールリセットCIN
                    s = Res.GetString("Cin" + (i + 1).ToString) + ":CIN"
                ElseIf m_SetData.CheckReservedCinEventTrigger(i) Then
                    ' イベントトリガー発生中フラグ
                    s = Res.GetString("Cin" + (i + 1).ToString) + ":*"
                End If
            End If
            ' Slots 0 and 1 are not written here, so CIN1 goes to slot 2 and CIN12 to slot 13.
            m_BusyInputItems(2 + i) = s
        Next i

    End Sub


#End Region

End Class
