' Stand-in for the kitchen's order server, a device that is not part of this repository.
' It listens on 127.0.0.1 at the port given on the command line (4000 when none is given),
' prints each order the client sends, decoded from UTF-16 as the client encodes it, and sends
' each line typed on standard input to the connected client as UTF-16 text. It makes up no
' reply: the kitchen answers by hand, for example 收到订单 to acknowledge an order.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module KitchenServer
    Private client As Socket

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 4000)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("kitchen server stand-in listening on 127.0.0.1:" & port)
        Dim acceptThread As New Thread(Sub() AcceptOrders(listener))
        acceptThread.IsBackground = True
        acceptThread.Start()
        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing
            If client Is Nothing Then
                Console.WriteLine("(no client connected)")
            Else
                client.Send(Encoding.Unicode.GetBytes(line))
            End If
            line = Console.ReadLine()
        Loop
    End Sub

    Private Sub AcceptOrders(listener As TcpListener)
        Do
            Dim socket As Socket = listener.AcceptSocket()
            client = socket
            Console.WriteLine("client connected from " & socket.RemoteEndPoint.ToString())
            Dim reader As New StreamReader(New NetworkStream(socket, True), Encoding.Unicode)
            Dim chars(4095) As Char
            Try
                Dim count As Integer = reader.Read(chars, 0, chars.Length)
                Do While count > 0
                    Console.WriteLine(New String(chars, 0, count))
                    count = reader.Read(chars, 0, chars.Length)
                Loop
            Catch ex As IOException
            End Try
            Console.WriteLine("client disconnected")
            client = Nothing
            reader.Dispose()
        Loop
    End Sub
End Module
