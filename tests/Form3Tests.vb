Imports System.Reflection

''' <summary>
''' Each test opens its own Form3 inside Using, so no form outlives its test. Message boxes are read
''' through Answer, which closes every box the action opens.
''' </summary>
Public Class Form3Tests

    ''' <summary>
    ''' Fills the message box and the host box before Show. The tests pass host letters such as "H"
    ''' or "G", or a blank.
    ''' </summary>
    Private Shared Function OpenScreen(message As String, host As String) As Form3
        Dim screen As New Form3()
        screen.TextBox1.Text = message
        screen.TextBox2.Text = host
        screen.Show()
        Return screen
    End Function

    ''' <summary>
    ''' The three packets come in a fixed order. The lefts and tops arrays of the theory are matched
    ''' against this order.
    ''' </summary>
    Private Shared Function Packets(screen As Form3) As PictureBox()
        Return {screen.PictureBox32, screen.PictureBox33, screen.PictureBox34}
    End Function

    ' Presses each key of the route until the packets stop moving.
    Private Shared Sub Press(screen As Form3, route As String)
        ' OnKeyDown is not public, so it is reached through reflection to raise a key press on
        ' Button1 without a keyboard. A route character becomes a key code, so '1' gives AscW 49,
        ' which is Keys.D1.
        Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each key In route
            Dim before As Drawing.Point()
            ' The same key is pressed again and again until one press leaves all three locations
            ' unchanged. This lets a key that moves the packets step by step run to the end,
            ' provided the packets eventually stop.
            Do
                before = Packets(screen).Select(Function(packet) packet.Location).ToArray()
                onKeyDown.Invoke(screen.Button1, {New KeyEventArgs(CType(AscW(key), Keys))})
            Loop Until before.SequenceEqual(Packets(screen).Select(Function(packet) packet.Location))
        Next
    End Sub

    <Fact>
    Public Sub SendShowsTheStackedPacketsAndTheInstructionsForEachMessage()
        Using screen = OpenScreen("Hola", "H")
            ' The first send must open exactly one box, and that box starts with the instructions
            ' text.
            Dim said = Answer(AddressOf screen.Button1.PerformClick)
            Assert.StartsWith("Para que los paquetes comienzen a moverse", Assert.Single(said))
            Press(screen, "12345")
            ' The route, then Button2, then a second send must bring all three packets back,
            ' visible, to (53,119). That is the same spot where host A with route "12345" leaves
            ' them.
            Answer(AddressOf screen.Button2.PerformClick)
            Answer(AddressOf screen.Button1.PerformClick)
            For Each packet In Packets(screen)
                Assert.True(packet.Visible)
                Assert.Equal(New Drawing.Point(53, 119), packet.Location)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SendWithoutAMessageAsksForItAndForTheHostOnlyWhenThatIsBlankToo()
        Using screen = OpenScreen("", "")
            ' With both boxes blank, two prompts appear, the message prompt first. With only the
            ' message blank, just the message prompt appears.
            Assert.Equal({"Introduzca el mensaje que desea enviar", "Introduzca una letra de un destino válido"}, Answer(AddressOf screen.Button1.PerformClick))
            Assert.All(Packets(screen), Sub(packet) Assert.False(packet.Visible))
        End Using
        Using screen = OpenScreen("", "H")
            Assert.Equal({"Introduzca el mensaje que desea enviar"}, Answer(AddressOf screen.Button1.PerformClick))
        End Using
    End Sub

    ''' <summary>
    ''' Each row gives a host, the keys pressed and the expected left and top of each packet. For
    ''' example, host B with "12" leaves all three at (38,238).
    ''' </summary>
    <Theory>
    <InlineData("H", "12345", New Integer() {968, 968, 968}, New Integer() {413, 422, 422})>
    <InlineData("G", "12345", New Integer() {923, 923, 923}, New Integer() {227, 254, 252})>
    <InlineData("B", "12", New Integer() {38, 38, 38}, New Integer() {238, 238, 238})>
    <InlineData("C", "1234", New Integer() {38, 38, 38}, New Integer() {396, 396, 390})>
    <InlineData("A", "12345", New Integer() {53, 53, 53}, New Integer() {119, 119, 119})>
    Public Sub EachKeyOfTheRouteCarriesThePacketsTowardTheHost(host As String, route As String, lefts As Integer(), tops As Integer())
        Using screen = OpenScreen("Hola", host)
            Press(screen, route)
            Assert.Equal(lefts, Packets(screen).Select(Function(packet) packet.Left))
            Assert.Equal(tops, Packets(screen).Select(Function(packet) packet.Top))
        End Using
    End Sub

    <Fact>
    Public Sub ReordenarHidesThePacketsAndReportsTheMessageReceived()
        Using screen = OpenScreen("Hola", "H")
            Answer(AddressOf screen.Button1.PerformClick)
            ' After a send, Button2 must show exactly one box naming the host and the message,
            ' joined by vbCr. It must also hide the packets.
            Dim said = Answer(AddressOf screen.Button2.PerformClick)
            Assert.Equal("El host H recibió el siguiente mensaje: " & vbCr & "Hola", Assert.Single(said))
            Assert.All(Packets(screen), Sub(packet) Assert.False(packet.Visible))
        End Using
    End Sub
End Class
