' An ordering client form: side buttons choose which content panel is shown, item buttons add menu
' item names to a cart text box, and a TCP connection sends the finished order and shows the
' replies. btnConnect_Click opens the socket and starts a background thread that runs
' AcceptProcedure. That thread adds decoded text to MsgBuf and has ShowMsg copy it into txtReceive
' on the UI thread; Timer1 also copies MsgBuf into the box. MsgBuf and mySocket are shared between
' the two threads. An order can only be sent after a connection succeeds; otherwise sending
' reports a socket that is not connected.
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class frmMain

    ''' <summary>
    ''' ShowMsg uses this delegate to run itself again on the UI thread through Me.Invoke.
    ''' </summary>
    Public Delegate Sub CallbackFunc()
    ''' <summary>
    ''' Order number printed at the top of each order. It goes up after every send attempt, whether
    ''' or not the send succeeded.
    ''' </summary>
    Public num As Integer = 1

    ''' <summary>
    ''' Set only while the left button is held down on pnlTopSide, so mouse moves drag the form only
    ''' during that time.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Horizontal distance from the form's left edge to the cursor, recorded at mouse down.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer
    Public cart As String
    '-----------------------------------
    Dim AcceptThread As New Thread(AddressOf AcceptProcedure) '宣告副執行緒物件
    Private intPort As Integer
    Private mySocket As Socket
    ''' <summary>
    ''' Only the receiver thread appends to this; ShowMsg and Timer1_Tick read it on the UI thread.
    ''' </summary>
    Private MsgBuf As String '收到的訊息
    Private DataBuf As String '傳送的資料
    ''' <summary>
    ''' Each of the seven side buttons moves the pnlHeight marker to its own top and height and
    ''' shows exactly one of the seven panels. Adding a panel means adding a visibility line to
    ''' every one of these handlers.
    ''' </summary>
    Private Sub btnFoods_Click(sender As Object, e As EventArgs) Handles btnFoods.Click
        pnlHeight.Height = btnFoods.Height
        pnlHeight.Top = btnFoods.Top
        pnlFoods.Visible = True
        pnlDrinks.Visible = False
        pnlDeserts.Visible = False
        pnlMyCart.Visible = False
        pnlAboutUs.Visible = False
        pnlPort.Visible = False
        pnlInfo.Visible = False
    End Sub

    Private Sub btnDrinks_Click(sender As Object, e As EventArgs) Handles btnDrinks.Click
        pnlHeight.Height = btnDrinks.Height
        pnlHeight.Top = btnDrinks.Top
        pnlFoods.Visible = False
        pnlDrinks.Visible = True
        pnlDeserts.Visible = False
        pnlMyCart.Visible = False
        pnlAboutUs.Visible = False
        pnlPort.Visible = False
        pnlInfo.Visible = False
    End Sub

    Private Sub btnDesserts_Click(sender As Object, e As EventArgs) Handles btnDesserts.Click
        pnlHeight.Height = btnDesserts.Height
        pnlHeight.Top = btnDesserts.Top
        pnlFoods.Visible = False
        pnlDrinks.Visible = False
        pnlDeserts.Visible = True
        pnlMyCart.Visible = False
        pnlAboutUs.Visible = False
        pnlPort.Visible = False
        pnlInfo.Visible = False
    End Sub

    Private Sub btnMyCart_Click(sender As Object, e As EventArgs) Handles btnMyCart.Click
        pnlHeight.Height = btnMyCart.Height
        pnlHeight.Top = btnMyCart.Top
        pnlFoods.Visible = False
        pnlDrinks.Visible = False
        pnlDeserts.Visible = False
        pnlMyCart.Visible = True
        pnlAboutUs.Visible = False
        pnlPort.Visible = False
        pnlInfo.Visible = False
    End Sub

    Private Sub btnAboutUs_Click(sender As Object, e As EventArgs) Handles btnAboutUs.Click
        pnlHeight.Height = btnAboutUs.Height
        pnlHeight.Top = btnAboutUs.Top
        pnlFoods.Visible = False
        pnlDrinks.Visible = False
        pnlDeserts.Visible = False
        pnlMyCart.Visible = False
        pnlAboutUs.Visible = True
        pnlPort.Visible = False
        pnlInfo.Visible = False
    End Sub

    Private Sub btnLink_Click(sender As Object, e As EventArgs) Handles btnLink.Click
        pnlHeight.Height = btnLink.Height
        pnlHeight.Top = btnLink.Top
        pnlFoods.Visible = False
        pnlDrinks.Visible = False
        pnlDeserts.Visible = False
        pnlMyCart.Visible = False
        pnlAboutUs.Visible = False
        pnlPort.Visible = True
        pnlInfo.Visible = False
    End Sub

    Private Sub btnInfo_Click(sender As Object, e As EventArgs) Handles btnInfo.Click
        pnlHeight.Height = btnInfo.Height
        pnlHeight.Top = btnInfo.Top
        pnlFoods.Visible = False
        pnlDrinks.Visible = False
        pnlDeserts.Visible = False
        pnlMyCart.Visible = False
        pnlAboutUs.Visible = False
        pnlPort.Visible = False
        pnlInfo.Visible = True
    End Sub

    Private Sub picClose_Click(sender As Object, e As EventArgs) Handles picClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' When the form is minimized neither branch applies, so the state does not change.
    ''' </summary>
    Private Sub maxmize_Click(sender As Object, e As EventArgs) Handles maxmize.Click
        If Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
        ElseIf Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub minimize_Click(sender As Object, e As EventArgs) Handles minimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Recording the cursor's offset keeps the form in the same place under the cursor. Example:
    ''' Left 100 and cursor X 150 give mousex 50; if the cursor moves to 200, MouseMove sets Left to
    ''' 150.
    ''' </summary>
    Private Sub pnlTopSide_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlTopSide.MouseDown
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub pnlTopSide_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTopSide.MouseMove
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub pnlTopSide_MouseUp(sender As Object, e As MouseEventArgs) Handles pnlTopSide.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' Each item button appends its label text and a line break to cartNames, so the cart holds one
    ''' item per line. Clicking twice lists the item twice. A message box then confirms the item was
    ''' added.
    ''' </summary>
    Private Sub btnHamburger_Click(sender As Object, e As EventArgs) Handles btnHamburger.Click
        cartNames.Text &= labHamburger.Text & vbCrLf
        MsgBox("一个" & labHamburger.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnHotdog_Click(sender As Object, e As EventArgs) Handles btnHotdog.Click
        cartNames.Text &= labHotdog.Text & vbCrLf
        MsgBox("一个" & labHotdog.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnFriedchicken_Click(sender As Object, e As EventArgs) Handles btnFriedchicken.Click
        cartNames.Text &= labFriedchicken.Text & vbCrLf
        MsgBox("一个" & labFriedchicken.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnFrenchfries_Click(sender As Object, e As EventArgs) Handles btnFrenchfries.Click
        cartNames.Text &= labFrenchfries.Text & vbCrLf
        MsgBox("一个" & labFrenchfries.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnSetmeal_Click(sender As Object, e As EventArgs) Handles btnSetmeal.Click
        cartNames.Text &= labSetmeal.Text & vbCrLf
        MsgBox("一个" & labSetmeal.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnCoco_Click(sender As Object, e As EventArgs) Handles btnCoco.Click
        cartNames.Text &= labCoco.Text & vbCrLf
        MsgBox("一个" & labCoco.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnOrangejuice_Click(sender As Object, e As EventArgs) Handles btnOrangejuice.Click
        cartNames.Text &= labOrangejuice.Text & vbCrLf
        MsgBox("一个" & labOrangejuice.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnMilkytea_Click(sender As Object, e As EventArgs) Handles btnMilkytea.Click
        cartNames.Text &= labMilkytea.Text & vbCrLf
        MsgBox("一个" & labMilkytea.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnMatcha_Click(sender As Object, e As EventArgs) Handles btnMatcha.Click
        cartNames.Text &= labMatcha.Text & vbCrLf
        MsgBox("一个" & labMatcha.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnLemonade_Click(sender As Object, e As EventArgs) Handles btnLemonade.Click
        cartNames.Text &= labLemonade.Text & vbCrLf
        MsgBox("一个" & labLemonade.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnCoffee_Click(sender As Object, e As EventArgs) Handles btnCoffee.Click
        cartNames.Text &= labCoffee.Text & vbCrLf
        MsgBox("一个" & labCoffee.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnMilk_Click(sender As Object, e As EventArgs) Handles btnMilk.Click
        cartNames.Text &= labMilk.Text & vbCrLf
        MsgBox("一个" & labMilk.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnPinkcake_Click(sender As Object, e As EventArgs) Handles btnPinkcake.Click
        cartNames.Text &= labPinkcake.Text & vbCrLf
        MsgBox("一个" & labPinkcake.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnLayeredcake_Click(sender As Object, e As EventArgs) Handles btnLayeredcake.Click
        cartNames.Text &= labLayeredcake.Text & vbCrLf
        MsgBox("一个" & labLayeredcake.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnStbblockcake_Click(sender As Object, e As EventArgs) Handles btnStbblockcake.Click
        cartNames.Text &= labStbblockcake.Text & vbCrLf
        MsgBox("一个" & labStbblockcake.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnStbslicecake_Click(sender As Object, e As EventArgs) Handles btnStbslicecake.Click
        cartNames.Text &= labStbslicecake.Text & vbCrLf
        MsgBox("一个" & labStbslicecake.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnOrangecake_Click(sender As Object, e As EventArgs) Handles btnOrangecake.Click
        cartNames.Text &= labOrangecake.Text & vbCrLf
        MsgBox("一个" & labOrangecake.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    Private Sub btnDonut_Click(sender As Object, e As EventArgs) Handles btnDonut.Click
        cartNames.Text &= labDonut.Text & vbCrLf
        MsgBox("一个" & labDonut.Text & "已加入购物车！", MsgBoxStyle.OkOnly, "添加成功")
    End Sub

    ''' <summary>
    ''' Clears the cart and the last order shown. The order number is left unchanged.
    ''' </summary>
    Private Sub btnDel_Click(sender As Object, e As EventArgs) Handles btnDel.Click
        cartNames.Text = ""
        lbSend.Text = ""
    End Sub

    Private Sub AcceptProcedure() '副執行緒進入點
        Dim MsgLen As Long
        ' In VB the bound is the upper index, so each buffer holds 1025 elements and one Receive
        ' reads at most 1025 bytes.
        Dim MsgByte(1024) As Byte
        Dim MsgChar(1024) As Char
        ' A single decoder is used for the whole connection, so a character split across two reads
        ' is rebuilt correctly.
        Dim MsgDecoder As Decoder = Encoding.Unicode.GetDecoder()
        Dim Message As String
        Try
            Do
                MsgLen = mySocket.Receive(MsgByte) '接收訊息
                ' Zero bytes means the server has closed the connection, so the thread ends.
                If MsgLen = 0 Then Exit Do
                ' Only the first MsgLen bytes are decoded. UTF-16 uses two bytes per character, so
                ' 10 bytes received gives 5 characters; with 11 bytes the decoder keeps the odd
                ' trailing byte and puts it in front of the next read.
                Message = New String(MsgChar, 0, MsgDecoder.GetChars(MsgByte, 0, MsgLen, MsgChar, 0))
                ' A line break follows each received chunk, so a reply that arrives in two reads
                ' appears as two lines.
                MsgBuf &= Message & vbCrLf
                ShowMsg()
            Loop
        Catch ex As System.Net.Sockets.SocketException
            ' This message box is shown from the receiver thread, not the UI thread. The thread
            ' ends after the box is closed.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click '創建socket與主機連結
        Try
            ' The text is converted to Integer implicitly; "8080" gives 8080.
            intPort = txtPort.Text
            ' A new connection replaces the one before, which is closed along with its thread.
            If mySocket IsNot Nothing Then CloseConnection()
            ' IPv4 TCP stream socket; txtAddress must hold a dotted IPv4 address.
            mySocket = New System.Net.Sockets.Socket(Net.Sockets.AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            ' Connect blocks the UI thread until it succeeds or fails.
            mySocket.Connect(New Net.IPEndPoint(Net.IPAddress.Parse(txtAddress.Text), intPort))
            ' Replaces the log text instead of adding to it, so each new connection starts with a
            ' fresh log.
            txtMessage.Text = "连线至远端 Socket ........." & vbCrLf
            ' A thread runs only once, so each connection gets a receiver thread of its own.
            AcceptThread = New Thread(AddressOf AcceptProcedure) With {.IsBackground = True}
            ' As a background thread, it does not keep the process alive after the form closes.
            AcceptThread.Start()
        Catch ex As SocketException
            MessageBox.Show(ex.Message)
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse
                                   TypeOf ex Is ArgumentOutOfRangeException OrElse TypeOf ex Is FormatException
            ' The port is not a number from 0 to 65535, or the address is not an IPv4 address in digits.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same teardown as CloseConnection and also writes a line to the log. Only
    ''' SocketException is caught.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs)  '中止執行緒與關閉socket
        Try
            AcceptThread.Abort()
            mySocket.Close()
            txtMessage.Text &= "中止Socket !!" & vbCrLf
        Catch ex As SocketException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub sendCartNames_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        Dim SentLen As Long
        ' The order lists the number, name, location and phone, each on its own line, followed by
        ' the cart items. With num 3, the first line is "单号：3". The label shows the order even if
        ' the send fails.
        lbSend.Text = "单号：" + num.ToString + vbCrLf + "称呼：" + nameBox.Text + vbCrLf + "位置：" + locaBox.Text + vbCrLf + "电话：" + pnumBox.Text + vbCrLf + "餐品：" + vbCrLf + cartNames.Text

        Try
            ' mySocket stays Nothing until a connection is first tried; sending then fails as on
            ' a socket that is not connected. The text is sent as UTF-16, matching the decoding in
            ' AcceptProcedure, so the reported count is bytes; 100 characters sends 200 bytes.
            If mySocket Is Nothing Then Throw New SocketException(SocketError.NotConnected)
            ' Send receives the whole byte array in one call and returns the number of bytes it
            ' accepted, which is logged below.
            SentLen = mySocket.Send(Encoding.Unicode.GetBytes(lbSend.Text))
            txtMessage.Text &= "传送了 " & SentLen.ToString & " 个元组位的资料 !!" & vbCrLf
        Catch ex As SocketException
            MessageBox.Show(ex.Message)
        End Try
        ' This runs after the Try, so a send that fails with a SocketException still uses up a
        ' number. For example, if the first send fails, the next order is numbered 2.
        num += 1
    End Sub
    ''' <summary>
    ''' Waits DT milliseconds while still handling window messages, so the form stays responsive.
    ''' Example: DT 500 loops until TickCount is 500 past its starting value.
    ''' </summary>
    Private Sub TimeDelay(ByVal DT As Integer)
        Dim t As Integer
        t = Environment.TickCount
        Do While Environment.TickCount - t < DT
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Public teardown used before reconnecting and by btnEnd_Click. It stops the receiver thread
    ''' and then closes the socket.
    ''' </summary>
    Public Sub CloseConnection() '关闭连接
        Try
            AcceptThread.Abort()
            mySocket.Close()
        Catch ex As SocketException
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Called on the receiver thread. Invoke makes that thread wait until the UI thread has done
    ''' the update, so MsgBuf is read on the UI thread.
    ''' </summary>
    Public Sub ShowMsg()
        '--副工作階執行緒控制主工作階執行緒txtReceive,以跨執行緒到主工作的控制項
        If txtReceive.InvokeRequired Then
            Me.Invoke(New CallbackFunc(AddressOf ShowMsg)) '利用AddressOf取函式位址
        Else
            ' The extra line break here means the box ends with two line breaks, which
            ' txtReceive_TextChanged relies on.
            txtReceive.Text = MsgBuf & vbCrLf
        End If
    End Sub

    ''' <summary>
    ''' Closes the connection, then End stops the whole program at once.
    ''' </summary>
    Private Sub btnEnd_Click(sender As Object, e As EventArgs)
        CloseConnection() '关闭连接
        End
    End Sub

    ''' <summary>
    ''' Rewrites the box from MsgBuf without ShowMsg's extra line break and scrolls to the end, so
    ''' the newest text stays in view.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        txtReceive.Text = MsgBuf
        txtReceive.SelectionStart = txtReceive.TextLength
        txtReceive.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Adding a line break in front lets the check also match when this reply is the only text in
    ''' the box. Example: MsgBuf "收到订单" plus a line break, shown by ShowMsg, makes the padded text
    ''' end with the expected pattern.
    ''' </summary>
    Private Sub txtReceive_TextChanged(sender As Object, e As EventArgs) Handles txtReceive.TextChanged
        ' Matches when the newest reply is exactly this text: ShowMsg ends the box with it and two line breaks.
        If (vbCrLf & txtReceive.Text).EndsWith(vbCrLf & "收到订单" & vbCrLf & vbCrLf) Then
            ' This can appear again each time the text is reset to a matching value, not only once
            ' per reply.
            MessageBox.Show("订单已受理")
        End If
    End Sub
End Class
