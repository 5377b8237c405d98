' Validates the currently loaded configuration before it is used and reports the first problem
' found. Check runs the panel, zone, module, input-channel and output-channel checks in that fixed
' order and stops at the first one that fails. Every failing check goes through SetError, which
' stores the message in the shared ErrorString and clears the shared IsCorrect flag. Callers read
' both shared fields after calling Check. IsCorrect becomes True only when every check passes.
Imports DALRITRO.GaldalorData

Public Class CheckConfiguration

    Public Shared IsCorrect As Boolean
    Public Shared ErrorString As String

    ''' <summary>
    ''' Each helper assumes CurrentData is present, so the Nothing test must come first.
    ''' </summary>
    Public Shared Function Check() As Boolean
        If CurrentData Is Nothing Then
            SetError("No configuration loaded")
            Return False
        End If

        If CheckCentrale() = False Then
            Return False
        End If

        If CheckZone() = False Then
            Return False
        End If

        If CheckModuli() = False Then
            Return False
        End If

        If CheckInputs() = False Then
            Return False
        End If

        If CheckOutputs() = False Then
            Return False
        End If

        IsCorrect = True
        Return True
    End Function
    ''' <summary>
    ''' This is the single place that records a failure, so ErrorString and IsCorrect always change
    ''' together.
    ''' </summary>
    Private Shared Sub SetError(msg As String)
        ErrorString = msg
        IsCorrect = False
    End Sub

    Private Shared Function CheckCentrale() As Boolean
        Dim rowCentrale As DataRowView = CurrentData.GetCentrale()
        If rowCentrale Is Nothing Then
            SetError("Configuration corrupted")
            Return False
        End If

        ' Nz turns a missing value into 0, so an empty WarmupTime fails. Only 2 through 10
        ' inclusive passes: 2 and 10 are accepted, 1 and 11 are rejected.
        If Nz(rowCentrale("WarmupTime"), 0) < 2 OrElse Nz(rowCentrale("WarmupTime"), 0) > 10 Then
            SetError("Wrong warmup time")
            Return False
        End If

        ' When TIPO_CENTRALE is 2 the bus type is not checked. Any other panel type must have a
        ' non-zero IDTipoBus.
        If TIPO_CENTRALE <> 2 Then

            If Nz(rowCentrale("IDTipoBus"), 0) = 0 Then
                SetError("Invalid BUS type")
                Return False
            End If
        End If
        ' A missing or zero slave address is rejected, as is a negative one.
        If Nz(rowCentrale("SlaveAddr"), 0) <= 0 Then
            SetError("Invalid slave address")
            Return False
        End If
        Return True
    End Function

    Private Shared Function CheckZone() As Boolean
        If CurrentData.GetZones().Count = 0 Then
            SetError("No zone configured")
            Return False
        Else
            Return True
        End If
    End Function

    Private Shared Function CheckModuli() As Boolean
        If CurrentData.GetInputModules(True).Count = 0 Then
            SetError("No input modules are defined")
            Return False
        Else
            Return True
        End If
    End Function

    Private Shared Function CheckInputs() As Boolean
        Dim rowsInput As DataView = CurrentData.GetInputChannels

        For i As Integer = 0 To rowsInput.Count - 1
            Dim rowChan As DataRowView = rowsInput(i)

            ' Channels that are not set are skipped, so unused inputs never need a profile, gas or
            ' detector. A set channel fails on the first missing item, checked in this order.
            If CurrentData.IsSet(CInt(rowChan("ModAddr")), CInt(rowChan("Address"))) = False Then
                ' Continue in case of unused input
            ElseIf Nz(rowChan("IDProf"), 0) = 0 Then
                SetError(String.Format("Module {0} Channel {1}: No profile defined", rowChan("ModAddr"), rowChan("Address")))
                Return False
            ElseIf Nz(rowChan("IDGas"), 0) = 0 Then
                SetError(String.Format("Module {0} Channel {1}: No gas defined", rowChan("ModAddr"), rowChan("Address")))
                Return False
            ElseIf Nz(rowChan("IDRiv"), 0) = 0 Then
                SetError(String.Format("Module {0} Channel {1}: No detector defined", rowChan("ModAddr"), rowChan("Address")))
                Return False
            ElseIf Nz(rowChan("UseInstantThr"), False) = False AndAlso Nz(rowChan("UseAveThr"), False) = False Then
                SetError(String.Format("Module {0} Channel {1}: Wrong thresholds", rowChan("ModAddr"), rowChan("Address")))
                Return False
            End If
        Next
        Return True
    End Function

    Private Shared Function CheckOutputs() As Boolean
        Dim rowRelay As DataView = CurrentData.GetOutputChannels

        For i As Integer = 0 To rowRelay.Count - 1
            Dim rowChan As DataRowView = rowRelay(i)

            ' Unused outputs are skipped before their events are fetched or any field is checked.
            If CurrentData.IsSet(rowChan.Row) = False Then
                ' Continue in case of unused output
                Continue For
            End If

            Dim view As DataView
            ' The events are loaded before the field checks because the voting limit below depends
            ' on how many events the relay has.
            view = CurrentData.GetEvents(rowChan.Row)


            If Nz(rowChan("TipoRelay"), 0) < 0 OrElse Nz(rowChan("TipoRelay"), 0) > 2 Then
                SetError(String.Format("Module {0} Channel {1}: Invalid relay type", rowChan("ModAddr"), rowChan("Address")))
                Return False

            ElseIf (Nz(rowChan("Gestione"), "") <> "OR" AndAlso Nz(rowChan("Gestione"), "") <> "VOTING") Then
                SetError(String.Format("Module {0} Channel {1}: Invalid combination type", rowChan("ModAddr"), rowChan("Address")))
                Return False

            ElseIf (Nz(rowChan("Gestione"), "") = "VOTING" AndAlso (Nz(rowChan("Voting"), 0) < 2 OrElse Nz(rowChan("Voting"), 0) > view.Count)) Then
                SetError(String.Format("Module {0} Channel {1}: Invalid voting value", rowChan("ModAddr"), rowChan("Address")))
                Return False
            End If

            For Each rowEvent As DataRowView In view
                ' The relay type is read again for every event. A module relay needs its event's
                ' module to exist, and any other non-generic relay needs its event's input channel
                ' to exist and be set.
                If CurrentData.GetTipoRelay(rowChan.Row) = TipoRelayEnum.RelayGenerico Then
                    ' Non ci sono eventi
                ElseIf CurrentData.GetTipoRelay(rowChan.Row) = TipoRelayEnum.RelayDiModulo Then
                    If CurrentData.GetModule(CInt(rowEvent("ModAddr"))) Is Nothing Then
                        SetError(String.Format("Module {0} Channel {1} Event {2}: Invalid input module", rowChan("ModAddr"), rowChan("Address"), rowEvent("IDEvt")))
                        Return False
                    End If

                Else
                    Dim rowInpChan As DataRow = CurrentData.GetChannel(CInt(rowEvent("ModAddr")), CInt(rowEvent("ChanAddr")))
                    If rowInpChan Is Nothing Then
                        SetError(String.Format("Module {0} Channel {1} Event {2}: Invalid input channel", rowChan("ModAddr"), rowChan("Address"), rowEvent("IDEvt")))
                        Return False
                    End If
                    If CurrentData.IsSet(rowInpChan) = False Then
                        SetError(String.Format("Module {0} Channel {1} Event {2}: Input channel not set", rowChan("ModAddr"), rowChan("Address"), rowEvent("IDEvt")))
                        Return False
                    End If


                End If
            Next
        Next
        Return True
    End Function
End Class
