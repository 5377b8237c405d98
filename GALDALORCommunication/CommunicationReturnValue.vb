''' <summary>
''' Holds the outcome of a communication call: an integer code with a description, optional string,
''' byte, date and time-span payloads, and protocol and hardware version numbers. Each property
''' simply gets or sets its backing field, with no validation.
''' </summary>
Public Class CommunicationReturnValue
    Private _code As Integer = 0
    Private _descr As String = ""
    Private _strVal As String = ""
    ''' <summary>
    ''' ByteVal stays Nothing until it is set, so readers must check it before using its length.
    ''' </summary>
    Private _byteVal As Byte() = Nothing
    ''' <summary>
    ''' Assigning Nothing to a Date gives its default value, so an unset DateVal equals
    ''' Date.MinValue.
    ''' </summary>
    Private _dateVal As Date = Nothing
    ''' <summary>
    ''' An unset TimeVal reads as TimeSpan.MinValue, which is not the same as a zero span.
    ''' </summary>
    Private _timeVal As TimeSpan = TimeSpan.MinValue
    Private _hwVal As Integer = 1
    Private _protocol As Byte = 29

    Public Property Protocol() As Byte
        Get
            Return _protocol
        End Get
        Set(ByVal value As Byte)
            _protocol = value
        End Set
    End Property

    ''' <summary>
    ''' This property has no declared type, so it is Object. The setter converts the value into the
    ''' Integer field, and a value that cannot be converted throws when it is assigned.
    ''' </summary>
    Public Property HwVersion()
        Get
            Return _hwVal
        End Get
        Set(ByVal value)
            _hwVal = value
        End Set
    End Property

    Public Property Code() As Integer
        Get
            Return _code
        End Get
        Set(ByVal value As Integer)
            _code = value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return _descr
        End Get
        Set(ByVal value As String)
            _descr = value
        End Set
    End Property

    Public Property StrVal() As String
        Get
            Return _strVal
        End Get
        Set(ByVal value As String)
            _strVal = value
        End Set
    End Property

    Public Property ByteVal() As Byte()
        Get
            Return _byteVal
        End Get
        Set(ByVal value As Byte())
            _byteVal = value
        End Set
    End Property

    Public Property DateVal() As Date
        Get
            Return _dateVal
        End Get
        Set(ByVal value As Date)
            _dateVal = value
        End Set
    End Property

    Public Property TimeVal() As TimeSpan
        Get
            Return _timeVal
        End Get
        Set(ByVal value As TimeSpan)
            _timeVal = value
        End Set
    End Property
End Class
