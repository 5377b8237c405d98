''' <summary>
''' Wraps one received text message. The shared ParseMessage stores the text in a new instance and
''' checks it; a message counts as valid whenever its UTF-8 form is at least three bytes long.
''' IsMessagePresent runs the same check but returns False instead of raising. RemoveLastUsedMessage
''' then strips the stored text out of a receive buffer.
''' </summary>
<Serializable()> Public Class MultisystemMessage

#Region "Variables and Constants"

  Private _StringMessage As String = ""
  Private _MessageParsed As Boolean = False
  Private Const _StartMsg1 As String = Chr(15)
  Private Const _StartMsg2 As String = Chr(6)
  Private Const _StartMsgDescription1 As String = "NAK"
  Private Const _StartMsgDescription2 As String = "ACK"
  Private Const _EndMsgDescription As String = "vbCrLf"
  Private Const _EndMsg As String = vbCrLf
  Private Shared _StartMsg As String = ""
  ''' <summary>
  ''' After a successful parse, this holds the same text as Message.
  ''' </summary>
  Public MessageText As String = ""

#End Region

#Region "Class Functions"

  Public Property Message() As String
    Get
      Return _StringMessage
    End Get
    Set(ByVal Value As String)
      _StringMessage = Value
    End Set
  End Property

  ''' <summary>
  ''' Removes every occurrence of the stored message from Stream. A Nothing stream is returned
  ''' unchanged.
  ''' </summary>
  Public Function RemoveLastUsedMessage(ByVal Stream As String)
    RemoveLastUsedMessage = Stream
    If Not Stream Is Nothing Then
      RemoveLastUsedMessage = Stream.Replace(_StringMessage, "")
      'Remove "_StringMessage" from the "Stream" and return the string to the caller.
    End If
  End Function

  Public Shared Function ParseMessage(ByVal Message As Object) As MultisystemMessage
    'Check if the parsed message has the correct format.
    Dim TempMessageClass As New MultisystemMessage
    TempMessageClass._StringMessage = CType(Message, String)
    TempMessageClass.ParseMessage()
    Return TempMessageClass
  End Function

  Public Shared Function IsMessagePresent(ByVal Stream As String) As Boolean

    'The heard message command for Multisytem is: 0x0F or "START + ID da bytes"
    IsMessagePresent = IsMessageValid(Stream, ErrorModality.DontRaiseError, "MultisystemMessage Class - IsMessagePresent Function")

  End Function

  Private Enum ErrorModality As Integer
    RaiseError = 1
    DontRaiseError = 2
  End Enum

  ''' <summary>
  ''' Validity depends only on byte length: "AB" is 2 bytes and fails, while "éA" is 3 bytes in
  ''' UTF-8 and passes.
  ''' </summary>
  Private Shared Function IsMessageValid(ByVal Msg As String, ByVal Modality As ErrorModality, ByVal strSourceError As String) As Boolean

    Dim byteValue() As Byte = (New System.Text.UTF8Encoding).GetBytes(Msg)

    Dim MultisystemStartMsg1() As Byte = {1, 1, 21, CByte(70), CByte(63)}
    Dim MultisystemStartMsg2() As Byte = {1, 1, 6, CByte(100), CByte(63)}

    If IsLongEnough(byteValue) Then
      Return True
    Else
      Return RaiseError(Modality, strSourceError, "Risposta non riconosciuta")
    End If

  End Function

  ''' <summary>
  ''' In RaiseError mode, Err.Raise throws with vbObjectError, so the caller gets an exception
  ''' rather than False.
  ''' </summary>
  Private Shared Function RaiseError(ByVal Modality As ErrorModality, ByVal strSourceError As String, ByVal ErrorMessage As String) As Boolean

    Select Case Modality
      Case ErrorModality.RaiseError
        Err.Raise(vbObjectError, strSourceError, ErrorMessage)
        Return False
      Case ErrorModality.DontRaiseError
        Return False
    End Select

  End Function

  Private Sub ParseMessage()

    Dim strSourceError As String = "MultisystemMessage Class - Parse Message Sub"

    ' With RaiseError mode, invalid text raises an error out of this call instead of reaching the
    ' Else branch.
    If IsMessageValid(_StringMessage, ErrorModality.RaiseError, strSourceError) Then
      MessageText = _StringMessage
      'We are sure that at this point the message has the correct format.

    Else
      MessageText = "Error Parsing received message!"
      _MessageParsed = False
    End If

  End Sub

  ''' <summary>
  ''' Both ends of the index range are included, e.g. ("HELLO", 1, 3) gives "ELL". It returns "" for
  ''' Nothing, a reversed range or an end index past the last character.
  ''' </summary>
  Private Function SubString(ByVal str As String, ByVal StartIndex As Integer, ByVal EndIndex As Integer) As String

    Dim i As Integer
    Dim char_value As String
    SubString = ""

    If (str Is Nothing) Then Exit Function
    If (StartIndex > EndIndex) Then Exit Function
    If (str.Length <= EndIndex) Then Exit Function

    For i = StartIndex To EndIndex
      char_value = str.Substring(i, 1)
      SubString = SubString & char_value
    Next i


  End Function

  ''' <summary>
  ''' Returns True exactly when the array holds three or more bytes; any shorter array gives False.
  ''' </summary>
  Private Shared Function IsLongEnough(ByRef byteValue() As Byte) As Boolean

    If byteValue.Length < 3 Then
      If byteValue.Length > 2 AndAlso (byteValue(0) = 1) Then
        If byteValue(1) > 0 Then
          If (byteValue(2) <> 6) And (byteValue(2) <> 15) Then

            IsLongEnough = False
          Else
            IsLongEnough = False
          End If
        Else
          IsLongEnough = False
        End If
      Else
        IsLongEnough = False
      End If
    Else
      IsLongEnough = True
    End If

  End Function

#End Region

End Class
