''' <summary>
''' Asked before resetting a channel that has a redundant partner: OK resets, and
''' RadioButtonChannelResetAll tells whether the partner is reset too.
''' </summary>
Public Class ChannelReset
End Class
