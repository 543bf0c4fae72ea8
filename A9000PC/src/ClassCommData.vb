''' <summary>
''' RS-232C settings. PortNo and Baudrate are the positions chosen in FormComm (port 0 is COM1,
''' baud rate 0 is 9600); the *Value properties turn them into the arguments of
''' SetCommPort: port number, bits per second, 8 data bits, no parity, one stop bit, no parity
''' check.
''' </summary>
Public Class ClassCommData

   ''' <summary>
   ''' Bits per second of each Baudrate index.
   ''' </summary>
   Private Shared ReadOnly m_BaudrateValues() As Integer = {9600, 19200, 38400, 57600, 115200}

   Private m_PortNo As Integer
   Private m_Baudrate As Integer

   ''' <summary>
   ''' Get/Set PortNo (0-7 for COM1-COM8)
   ''' </summary>
   Public Property PortNo() As Integer
      Get
         Return m_PortNo
      End Get
      Set(ByVal Value As Integer)
         m_PortNo = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Baudrate (0-4 for 9600-115200)
   ''' </summary>
   Public Property Baudrate() As Integer
      Get
         Return m_Baudrate
      End Get
      Set(ByVal Value As Integer)
         m_Baudrate = Value
      End Set
   End Property

   ''' <summary>
   ''' COM port number, 1 for COM1.
   ''' </summary>
   Public ReadOnly Property PortNoValue() As Integer
      Get
         Return m_PortNo + 1
      End Get
   End Property

   ''' <summary>
   ''' Bits per second. An index outside 0-4 throws, which OpenCommPort treats as a failed open.
   ''' </summary>
   Public ReadOnly Property BaudrateValue() As Integer
      Get
         Return m_BaudrateValues(m_Baudrate)
      End Get
   End Property

   ''' <summary>
   ''' Data bits: 8.
   ''' </summary>
   Public ReadOnly Property ByteSizeValue() As Integer
      Get
         Return 8
      End Get
   End Property

   ''' <summary>
   ''' Parity: 0, none.
   ''' </summary>
   Public ReadOnly Property ParityValue() As Integer
      Get
         Return 0
      End Get
   End Property

   ''' <summary>
   ''' Stop bits: 0, one stop bit.
   ''' </summary>
   Public ReadOnly Property StopBitValue() As Integer
      Get
         Return 0
      End Get
   End Property

   ''' <summary>
   ''' Parity check: 0, off.
   ''' </summary>
   Public ReadOnly Property ParityCheckValue() As Integer
      Get
         Return 0
      End Get
   End Property

End Class
