''' <summary>
''' Checks that the network label starts in the colour matching the machine's real availability,
''' then calls the availability handler by name with False and True, so the result does not depend
''' on the network.
''' </summary>
Public Class NetworkTests
    Inherits TestEnvironment

    <Fact>
    Public Sub TheNetworkLabelFollowsAvailability()
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            Dim Available = Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable()
            ' LimeGreen means available and White means not.
            Assert.Equal(If(Available, Color.LimeGreen, Color.White), Form.LabelNetwork.ForeColor)

            ' When unavailable, the label also gets a Red background.
            Raise(Form, "Network_NetworkAvailabilityChanged", Nothing, New Devices.NetworkAvailableEventArgs(False))
            Assert.Equal(Color.White, Form.LabelNetwork.ForeColor)
            Assert.Equal(Color.Red, Form.LabelNetwork.BackColor)
            Raise(Form, "Network_NetworkAvailabilityChanged", Nothing, New Devices.NetworkAvailableEventArgs(True))
            Assert.Equal(Color.LimeGreen, Form.LabelNetwork.ForeColor)
        End Using
    End Sub
End Class
