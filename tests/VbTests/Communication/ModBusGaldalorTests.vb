Imports System.IO
Imports System.IO.Ports
Imports GALDALOR.Communication

''' <summary>
''' ModBusGaldalor and its ModBus against the panel stand-in (stubs/panel).
''' </summary>
Public Class ModBusGaldalorTests
    <Fact>
    Public Sub LoginConfigModeAndStatusReachThePanel()
        Using panel As New PanelStandIn("--status 129")
            Dim mbg As New ModBusGaldalor(panel.Port, 115200, Parity.None, 8, StopBits.One)
            mbg.Open()
            Assert.Throws(Of IOException)(Sub() mbg.Login("9999"))
            mbg.Login("1234")
            Assert.Equal("1", panel.State("login"))
            Assert.Equal("3", panel.State("mode"))
            mbg.EnterConfigMode()
            Assert.Equal("1", panel.State("mode"))
            Assert.Equal(ModBusGaldalor.SystemStatus.Power Or ModBusGaldalor.SystemStatus.Alarm1, mbg.GetSystemStatus())
            ' The alarm log's 14 registers, two bytes each (all zero on the stand-in).
            Assert.Equal(New Byte(27) {}, mbg.GetSensorAlarmLog())
            mbg.Logout()
            Assert.Equal("0", panel.State("login"))
            mbg.Close()
        End Using
    End Sub
End Class
