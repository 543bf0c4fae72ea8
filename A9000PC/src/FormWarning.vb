' Shows one dialog whose text and buttons depend on a warning code. Callers set WarningCode before
' showing the form. When the form becomes visible, the VisibleChanged handler looks up three
' message lines and a window title in a resource manager under keys built from that code's name.
' It also picks which buttons appear and which one Enter activates. The code lives in an Integer
' field and is exposed to callers as the enumWarning type.
Option Strict On
Option Explicit On 

Public Class FormWarning

    ''' <summary>
    ''' Backing store for WarningCode, kept as a plain Integer. It starts at 0, which matches
    ''' enumWarning.None, so a form shown without setting a code takes the blank-text branch.
    ''' </summary>
    Private m_WarningCode As Integer

    ''' <summary>
    ''' Each named value picks one branch of the Select Case in FormWarning_VisibleChanged. A new
    ''' value needs its own Case there, and matching resource strings, before it shows any text.
    ''' </summary>
    Public Enum enumWarning As Integer
        None = 0
        AppClose = 601
        Open = 602
        Download = 603
        Model = 604
        Mode = 605
        SubMode = 606
        IOConfClose = 607
        EQClose = 608
        SceneLoad = 609
        SceneLoadComplete = 610
        SceneSaveComplete = 611
    End Enum

    
    ''' <summary>
    ''' Converts between the enum and the Integer field in both directions with CType. Because no
    ''' range check is done, an Integer outside the named values can be stored, and it will match no
    ''' Case when the form is shown.
    ''' </summary>
    Public Property WarningCode() As enumWarning
        Get
            Return CType(m_WarningCode, enumWarning)
        End Get

        Set(ByVal Value As enumWarning)
            m_WarningCode = CType(Value, Integer)
        End Set
    End Property

    ''' <summary>
    ''' VisibleChanged fires both when the form is shown and when it is hidden. The resource manager
    ''' is fetched on every call, but the controls are only changed on the showing side.
    ''' </summary>
    Private Sub FormWarning_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged

        Dim msgResource As System.Resources.ResourceManager = GetMessageResource()

        ' Only runs when the form is becoming visible, so hiding it leaves the labels, title and
        ' buttons as they were.
        If Me.Visible Then
            Select Case m_WarningCode
                ' None keeps the Yes/No pair but clears all text. As in the other question
                ' branches, No is the AcceptButton, so pressing Enter declines rather than
                ' confirms.
                Case CInt(enumWarning.None)
                    Me.PictureBox1.Visible = True
                    Me.btnYes1.Visible = True
                    Me.btnNo1.Visible = True
                    Me.AcceptButton = Me.btnNo1
                    Me.Label1.Text = ""
                    Me.Label2.Text = ""
                    Me.Label3.Text = ""
                    Me.Text = ""

                Case CInt(enumWarning.AppClose)
                    Me.PictureBox1.Visible = True
                    Me.btnYes1.Visible = True
                    Me.btnNo1.Visible = True
                    Me.AcceptButton = Me.btnNo1
                    ' Keys follow the pattern "Warning <name>1" to "3" plus "Warning <name>
                    ' Title". ResourceManager.GetString returns Nothing for a missing key, which
                    ' leaves that label empty.
                    Me.Label1.Text = msgResource.GetString("Warning AppClose1")
                    Me.Label2.Text = msgResource.GetString("Warning AppClose2")
                    Me.Label3.Text = msgResource.GetString("Warning AppClose3")
                    Me.Text = msgResource.GetString("Warning AppClose Title")

                Case CInt(enumWarning.Open)
                    Me.PictureBox1.Visible = True
                    Me.btnYes1.Visible = True
                    Me.btnNo1.Visible = True
                    Me.AcceptButton = Me.btnNo1
                    Me.Label1.Text = msgResource.GetString("Warning Open1")
                    Me.Label2.Text = msgResource.GetString("Warning Open2")
                    Me.Label3.Text = msgResource.GetString("Warning Open3")
                    Me.Text = msgResource.GetString("Warning Open Title")

                Case CInt(enumWarning.Download)
                    Me.PictureBox1.Visible = True
                    Me.btnYes1.Visible = True
                    Me.btnNo1.Visible = True
                    Me.AcceptButton = Me.btnNo1
                    Me.Label1.Text = msgResource.GetString("Warning Download1")
                    Me.Label2.Text = msgResource.GetString("Warning Download2")
                    Me.Label3.Text = msgResource.GetString("Warning Download3")
                    Me.Text = msgResource.GetString("Warning Download Title")

                Case CInt(enumWarning.Model)
                    Me.PictureBox1.Visible = True
                    Me.btnYes1.Visible = True
                    Me.btnNo1.Visible = True
                    Me.AcceptButton = Me.btnNo1
                    Me.Label1.Text = msgResource.GetString("Warning Model1")
                    Me.Label2.Text = msgResource.GetString("Warning Model2")
                    Me.Label3.Text = msgResource.GetString("Warning Model3")
                    Me.Text = msgResource.GetString("Warning Model Title")

                Case CInt(enumWarning.Mode)
                    Me.PictureBox1.Visible = True
                    Me.btnYes1.Visible = True
                    Me.btnNo1.Visible = True
                    Me.AcceptButton = Me.btnNo1
                    Me.Label1.Text = msgResource.GetString("Warning Mode1")
                    Me.Label2.Text = msgResource.GetString("Warning Mode2")
                    Me.Label3.Text = msgResource.GetString("Warning Mode3")
                    Me.Text = msgResource.GetString("Warning Mode Title")

                Case CInt(enumWarning.SubMode)
                    Me.PictureBox1.Visible = True
                    Me.btnYes1.Visible = True
                    Me.btnNo1.Visible = True
                    Me.AcceptButton = Me.btnNo1
                    Me.Label1.Text = msgResource.GetString("Warning SubMode1")
                    Me.Label2.Text = msgResource.GetString("Warning SubMode2")
                    Me.Label3.Text = msgResource.GetString("Warning SubMode3")
                    Me.Text = msgResource.GetString("Warning SubMode Title")

                ' Unlike the Yes/No branches, this one uses the second button set, btnYes2 and
                ' btnNo2, plus btnOK relabelled as a third choice. In "Scene(&S)" the ampersand
                ' makes Alt+S the access key. Enter still selects the No button.
                Case CInt(enumWarning.IOConfClose)
                    Me.PictureBox1.Visible = True
                    Me.btnYes2.Visible = True
                    Me.btnOK.Text = "Scene(&S)"
                    Me.btnOK.Visible = True
                    Me.btnNo2.Visible = True
                    Me.AcceptButton = Me.btnNo2
                    Me.Label1.Text = msgResource.GetString("Warning IOConfClose1")
                    Me.Label2.Text = msgResource.GetString("Warning IOConfClose2")
                    Me.Label3.Text = msgResource.GetString("Warning IOConfClose3")
                    Me.Text = msgResource.GetString("Warning IOConfClose Title")

                ' Same three-button layout as IOConfClose. The only difference is that btnOK is
                ' captioned "Save(&S)", with Alt+S as its access key.
                Case CInt(enumWarning.EQClose)
                    Me.PictureBox1.Visible = True
                    Me.btnYes2.Visible = True
                    Me.btnOK.Text = "Save(&S)"
                    Me.btnOK.Visible = True
                    Me.btnNo2.Visible = True
                    Me.AcceptButton = Me.btnNo2
                    Me.Label1.Text = msgResource.GetString("Warning EQClose1")
                    Me.Label2.Text = msgResource.GetString("Warning EQClose2")
                    Me.Label3.Text = msgResource.GetString("Warning EQClose3")
                    Me.Text = msgResource.GetString("Warning EQClose Title")

                ' Uses the same Yes/No layout and No default as the earlier question branches,
                ' with its own resource keys.
                Case CInt(enumWarning.SceneLoad)
                    Me.PictureBox1.Visible = True
                    Me.btnYes1.Visible = True
                    Me.btnNo1.Visible = True
                    Me.AcceptButton = Me.btnNo1
                    Me.Label1.Text = msgResource.GetString("Warning Scene Load1")
                    Me.Label2.Text = msgResource.GetString("Warning Scene Load2")
                    Me.Label3.Text = msgResource.GetString("Warning Scene Load3")
                    Me.Text = msgResource.GetString("Warning Scene Load Title")

                ' Completion notices are plain information: the picture is hidden and only btnOK
                ' is shown, so Enter simply dismisses the dialog.
                Case CInt(enumWarning.SceneLoadComplete)
                    Me.PictureBox1.Visible = False
                    Me.btnOK.Visible = True
                    Me.AcceptButton = Me.btnOK
                    Me.Label1.Text = msgResource.GetString("Warning Scene Load Complete1")
                    Me.Label2.Text = msgResource.GetString("Warning Scene Load Complete2")
                    Me.Label3.Text = msgResource.GetString("Warning Scene Load Complete3")
                    Me.Text = msgResource.GetString("Warning Scene Load Complete Title")

                ' Same layout as SceneLoadComplete, reading the "Scene Save Complete" strings
                ' instead.
                Case CInt(enumWarning.SceneSaveComplete)
                    Me.PictureBox1.Visible = False
                    Me.btnOK.Visible = True
                    Me.AcceptButton = Me.btnOK
                    Me.Label1.Text = msgResource.GetString("Warning Scene Save Complete1")
                    Me.Label2.Text = msgResource.GetString("Warning Scene Save Complete2")
                    Me.Label3.Text = msgResource.GetString("Warning Scene Save Complete3")
                    Me.Text = msgResource.GetString("Warning Scene Save Complete Title")


            End Select
        End If
    End Sub

End Class
