' Declares the controls of an event-settings window and the string lists that feed its combo
' boxes. The window holds a power-on panel and a numbered event row with combo boxes for use,
' input, trigger, signal, busy input and sync out, plus a priority label. It also holds trigger
' combo boxes numbered 2 to 8, and two sets of eight output-channel labels, one prefixed U and one
' prefixed L, each set with its own headers and close button. Option Strict Off lets the form's
' code use late binding and implicit narrowing conversions. Option Explicit On still requires
' every variable to be declared.
Option Strict Off
Option Explicit On
Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on each control field lets event procedures attach through Handles clauses; if a
    ''' field is reassigned, those handlers follow the new control and stop firing for the old one.
    ''' </summary>
    Friend WithEvents PanelPowerOn As System.Windows.Forms.Panel
    Friend WithEvents LabelPowerOnTitle As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels 1 to 9 are declared with no members of their own here, so any behaviour comes only
    ''' from their standard Panel properties and events.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Only event 1 has a full set of combo boxes and a priority label declared; the other event
    ''' numbers appear further down only through their trigger combo boxes.
    ''' </summary>
    Friend WithEvents LabelEventNo1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUse1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxInput1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSignal1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelPriority1 As System.Windows.Forms.Label
    ''' <summary>
    ''' LabelUOutputCh is declared next to the eight U output-channel labels that follow, apart from
    ''' the per-channel labels themselves.
    ''' </summary>
    Friend WithEvents LabelUOutputCh As System.Windows.Forms.Label
    Friend WithEvents LabelUOutCh1 As System.Windows.Forms.Label
    Friend WithEvents LabelUOutCh2 As System.Windows.Forms.Label
    Friend WithEvents LabelUOutCh3 As System.Windows.Forms.Label
    Friend WithEvents LabelUOutCh4 As System.Windows.Forms.Label
    Friend WithEvents LabelUOutCh5 As System.Windows.Forms.Label
    Friend WithEvents LabelUOutCh6 As System.Windows.Forms.Label
    Friend WithEvents LabelUOutCh7 As System.Windows.Forms.Label
    Friend WithEvents LabelUOutCh8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels 10 to 40 add thirty-one more containers, declared in numeric order.
    ''' </summary>
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The L output-channel labels match the U set one for one, channels 1 to 8.
    ''' </summary>
    Friend WithEvents LabelLOutCh1 As System.Windows.Forms.Label
    Friend WithEvents LabelLOutCh2 As System.Windows.Forms.Label
    Friend WithEvents LabelLOutCh3 As System.Windows.Forms.Label
    Friend WithEvents LabelLOutCh4 As System.Windows.Forms.Label
    Friend WithEvents LabelLOutCh5 As System.Windows.Forms.Label
    Friend WithEvents LabelLOutCh6 As System.Windows.Forms.Label
    Friend WithEvents LabelLOutCh7 As System.Windows.Forms.Label
    Friend WithEvents LabelLOutCh8 As System.Windows.Forms.Label
    Friend WithEvents LabelLOutputCh As System.Windows.Forms.Label
    ''' <summary>
    ''' These are the U column labels; LabelLTrigger to LabelLEvent below repeat the same four names
    ''' for L, declared in reverse order.
    ''' </summary>
    Friend WithEvents LabelUEvent As System.Windows.Forms.Label
    Friend WithEvents LabelUInput As System.Windows.Forms.Label
    Friend WithEvents LabelUPriority As System.Windows.Forms.Label
    Friend WithEvents LabelUTrigger As System.Windows.Forms.Label
    ''' <summary>
    ''' Each label set has its own close button, ButtonUClose for U and ButtonLClose for L.
    ''' </summary>
    Friend WithEvents ButtonUClose As System.Windows.Forms.Button
    Friend WithEvents ButtonLClose As System.Windows.Forms.Button
    Friend WithEvents LabelLTrigger As System.Windows.Forms.Label
    Friend WithEvents LabelLPriority As System.Windows.Forms.Label
    Friend WithEvents LabelLInput As System.Windows.Forms.Label
    Friend WithEvents LabelLEvent As System.Windows.Forms.Label
    ''' <summary>
    ''' Field order carries no meaning in Visual Basic, so listing Trigger4 before Trigger3 or
    ''' Trigger8 before Trigger7 does not change the form.
    ''' </summary>
    Friend WithEvents ComboBoxTrigger2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger7 As System.Windows.Forms.ComboBox
#End Region

    ''' <summary>
    ''' A single field shared by every method of the form, so all history saving and timer use go
    ''' through the same instance once it is assigned.
    ''' </summary>
    Private m_SetData As ClassSetData                           'Used for saving History, timer class
    ''' <summary>
    ''' Each of these arrays is declared without bounds, so it is Nothing until the form's code
    ''' assigns it; reading its Length or items before that raises a NullReferenceException.
    ''' </summary>
    Private m_PowerOnItems() As String                          'ComboBoxPowerOn
    Private m_EventUseItems() As String                         'ComboBoxEventUse
    Private m_InputItems() As String                            'ComboBoxEventInput
    Private m_PriorityItems() As String                         'ComboBoxPriority
    ''' <summary>
    ''' One trigger list is declared while eight trigger combo boxes exist, so the same item set can
    ''' back all of them.
    ''' </summary>
    Private m_TriggerItems() As String                          'ComboBoxTrigger
    Private m_SignalItems() As String                           'ComboBoxTriggerSignal
    Private m_BusyInputItems() As String                        'ComboBoxBusyInput
    Private m_SyncOutItems() As String                          'ComboBoxSyncOut
    Private m_EventSelectionItems() As String                   'ComboBoxEventSelection
End Class
