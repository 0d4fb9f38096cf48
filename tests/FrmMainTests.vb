Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms
Imports food_window
Imports Xunit

' Each test builds the real main form on a thread of its own, shows it and clicks its controls.
' A timer on that thread closes every other form that opens (the message boxes) and keeps the
' texts they showed.
Public Class FrmMainTests

    Private Shared Sub WithForm(test As Action(Of frmMain, List(Of String)))
        Dim failure As Exception = Nothing
        ' The lambda is cast to ThreadStart because Thread also has a ParameterizedThreadStart
        ' constructor, and a parameterless lambda would otherwise be ambiguous between the two.
        Dim ui As New Thread(DirectCast(
            Sub()
                Dim form As New frmMain()
                Dim dialogs As New List(Of String)
                ' A Windows Forms timer ticks only on the thread that created it, and only while
                ' messages are pumped there: by DoEvents in WaitFor, or by a message box's own
                ' modal loop. That lets a click handler that shows a message box return once the
                ' tick closes the box.
                Dim closer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick,
                    Sub()
                        ' OpenForms is copied with ToList first, because closing a form removes it
                        ' from that collection while the loop walks it.
                        For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                            If dialog IsNot form Then
                                ' All texts of one dialog are joined into a single entry, so the
                                ' tests count dialogs by entries and search a dialog's texts with
                                ' one Contains.
                                dialogs.Add(String.Join("|", TextsOf(dialog)))
                                dialog.Close()
                            End If
                        Next
                    End Sub
                Try
                    ' The form is shown and its pending messages handled before the timer starts,
                    ' so loading has finished when the test body runs.
                    form.Show()
                    Application.DoEvents()
                    closer.Start()
                    test(form, dialogs)
                Catch ex As Exception
                    ' The exception is only recorded here, because it cannot cross threads; the
                    ' test thread rethrows it after Join.
                    failure = ex
                Finally
                    ' The timer is stopped and the form disposed even when the test failed, so the
                    ' thread can end and Join returns.
                    closer.Stop()
                    form.Dispose()
                End Try
            End Sub, ThreadStart))
        ' Windows Forms needs a single-threaded apartment; Join then blocks the test thread until
        ' the form thread has finished.
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        ' Capture and Throw rethrow the test's own exception with its original stack trace, so
        ' xUnit reports the failing assertion itself.
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' The caption and every string a dialog holds; a message box draws its message itself.
    Private Shared Function TextsOf(dialog As Form) As IEnumerable(Of String)
        ' GetFields without FlattenHierarchy returns only the private fields declared on the
        ' dialog's own class. A field holding Nothing yields Nothing, which String.Join writes as
        ' empty.
        Dim fields = dialog.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
        Return {dialog.Text}.Concat(From f In fields Where f.FieldType Is GetType(String) Select CStr(f.GetValue(dialog)))
    End Function

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        ' The search covers nested panels too; Single throws when the name is missing or used
        ' twice, so a renamed control fails the test right here.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Private Shared Sub Click(form As Form, name As String)
        Find(Of Button)(form, name).PerformClick()
    End Sub

    ' Runs a control's own event raiser, as a click or a mouse action on it would.
    Private Shared Sub Raise(target As Control, raiser As String, args As EventArgs)
        ' The protected raiser is looked up on Control and invoked virtually, so it raises the
        ' event with its handlers on PictureBox and Panel, which have no PerformClick.
        GetType(Control).GetMethod(raiser, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        ' Ten seconds at most; each pass pumps messages so that replies reaching the form's thread
        ' can show. The final assert checks the condition again, so a timeout fails.
        Dim until As Date = Date.Now.AddSeconds(10)
        Do Until condition() OrElse Date.Now > until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Assert.True(condition())
    End Sub

    <Fact>
    Public Sub FormLoadsItsImagesAndIcon()
        WithForm(
            Sub(form, dialogs)
                Dim all As New List(Of Control)
                Dim collect As Action(Of Control) = Sub(parent)
                                                         For Each child As Control In parent.Controls
                                                             all.Add(child)
                                                             collect(child)
                                                         Next
                                                     End Sub
                collect(form)
                ' The recursive walk counts every descendant, not just direct children, so
                ' background images inside panels count toward the 30.
                Assert.Equal(30, all.Where(Function(c) c.BackgroundImage IsNot Nothing).Count())
                Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
                ' "$this.Icon" is the key under which the form designer stores the form's icon in
                ' its resources.
                Assert.IsType(Of Drawing.Icon)(resources.GetObject("$this.Icon"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "foodwindow.exe")
        ' The built program runs under mono. If it is still running after five seconds it is
        ' killed and the test passes; an earlier exit fails with its standard error as the
        ' message.
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True})
            Dim exited As Boolean = program.WaitForExit(5000)
            If Not exited Then program.Kill()
            Assert.False(exited, program.StandardError.ReadToEnd())
        End Using
    End Sub

    <Fact>
    Public Sub EachSideButtonShowsOnlyItsPanel()
        Dim screens = {({"btnFoods", "pnlFoods"}), ({"btnDrinks", "pnlDrinks"}), ({"btnDesserts", "pnlDeserts"}),
                       ({"btnMyCart", "pnlMyCart"}), ({"btnAboutUs", "pnlAboutUs"}), ({"btnLink", "pnlPort"}), ({"btnInfo", "pnlInfo"})}
        WithForm(
            Sub(form, dialogs)
                Dim marker = Find(Of Panel)(form, "pnlHeight")
                For Each screen In screens
                    Dim button = Find(Of Button)(form, screen(0))
                    button.PerformClick()
                    ' After each click exactly that button's panel must be the only visible one of
                    ' the seven, and the marker panel must take the clicked button's top and
                    ' height.
                    Dim visible = From s In screens Where Find(Of Panel)(form, s(1)).Visible Select s(1)
                    Assert.Equal({screen(1)}, visible.ToArray())
                    Assert.Equal(button.Top, marker.Top)
                    Assert.Equal(button.Height, marker.Height)
                Next
            End Sub)
    End Sub

    ' Mono's X11 back end reads a maximised window back as Normal, so this form is not shown:
    ' without a window, WindowState is what the handlers set.
    <Fact>
    Public Sub WindowButtonsMaximiseRestoreAndMinimise()
        Using form As New frmMain()
            Dim press = Sub(name As String) Raise(Find(Of PictureBox)(form, name), "OnClick", EventArgs.Empty)
            ' The same button is pressed twice: the first press maximises and the second goes back
            ' to Normal, so the handler chooses by the current state.
            press("maxmize")
            Assert.Equal(FormWindowState.Maximized, form.WindowState)
            press("maxmize")
            Assert.Equal(FormWindowState.Normal, form.WindowState)
            press("minimize")
            Assert.Equal(FormWindowState.Minimized, form.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub TopStripDragsTheFormUntilReleasedAndCloseEndsIt()
        WithForm(
            Sub(form, dialogs)
                Dim strip = Find(Of Panel)(form, "pnlTopSide")
                ' The mouse event arguments carry zero coordinates, so only the cursor position
                ' set here tells where the mouse is.
                Dim mouse = Sub(handler As String, x As Integer, y As Integer)
                                Cursor.Position = New Drawing.Point(x, y)
                                Application.DoEvents()
                                Raise(strip, handler, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                            End Sub
                Dim start = form.Location
                mouse("OnMouseDown", start.X + 500, start.Y + 20)
                mouse("OnMouseMove", start.X + 440, start.Y + 50)
                ' Pressing at start+(500,20) and moving to start+(440,50) is a shift of (-60,+30),
                ' so the form moves by that same amount.
                Assert.Equal(New Drawing.Point(start.X - 60, start.Y + 30), form.Location)
                mouse("OnMouseUp", start.X + 440, start.Y + 50)
                mouse("OnMouseMove", start.X + 400, start.Y + 90)
                ' After the button is released, a further move to start+(400,90) must leave the
                ' form where it was.
                Assert.Equal(New Drawing.Point(start.X - 60, start.Y + 30), form.Location)
                Raise(Find(Of PictureBox)(form, "picClose"), "OnClick", EventArgs.Empty)
                Assert.True(form.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub EveryDishButtonAddsItsLabelToTheCart()
        ' Hamburger is clicked twice, so a dish can sit in the cart twice: 19 clicks, 19 cart
        ' lines and 19 dialogs.
        Dim dishes = {"Hamburger", "Hotdog", "Friedchicken", "Frenchfries", "Setmeal", "Coco",
                      "Orangejuice", "Milkytea", "Matcha", "Lemonade", "Coffee", "Milk",
                      "Pinkcake", "Layeredcake", "Stbblockcake", "Stbslicecake", "Orangecake", "Donut", "Hamburger"}
        WithForm(
            Sub(form, dialogs)
                Dim expected As String = ""
                For Each dish In dishes
                    Click(form, "btn" & dish)
                    ' The cart holds each dish's label text, not the button name, one line per
                    ' click in click order.
                    expected &= Find(Of Label)(form, "lab" & dish).Text & vbCrLf
                Next
                Assert.Equal(expected, Find(Of TextBox)(form, "cartNames").Text)
                Assert.Equal(dishes.Length, dialogs.Count)
                Assert.All(dialogs, Sub(d) Assert.Contains("添加成功", d))
            End Sub)
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesTheCartAndTheSentOrder()
        WithForm(
            Sub(form, dialogs)
                Click(form, "btnCoffee")
                ' A sent order is typed in by hand, so clearing is checked on both boxes without
                ' any connection.
                Find(Of TextBox)(form, "lbSend").Text = "单号：1"
                Click(form, "btnDel")
                Assert.Equal("", Find(Of TextBox)(form, "cartNames").Text)
                Assert.Equal("", Find(Of TextBox)(form, "lbSend").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OrdersGoToTheKitchenAndItsRepliesShow()
        ' Port 0 lets the system pick a free port, which is read back from LocalEndpoint for the
        ' port box.
        Dim kitchen As New TcpListener(IPAddress.Loopback, 0)
        kitchen.Start()
        WithForm(
            Sub(form, dialogs)
                Find(Of TextBox)(form, "txtAddress").Text = "127.0.0.1"
                Find(Of TextBox)(form, "txtPort").Text = CType(kitchen.LocalEndpoint, IPEndPoint).Port.ToString()
                Find(Of TextBox)(form, "nameBox").Text = "李女士"
                Find(Of TextBox)(form, "locaBox").Text = "3车厢8号位"
                Find(Of TextBox)(form, "pnumBox").Text = "13900000000"
                Click(form, "btnMilk")
                Click(form, "btnDonut")
                Dim order As Socket = Nothing
                Dim connect = Sub()
                                  Click(form, "btnConnect")
                                  ' The form connects inside the click; the listener's backlog
                                  ' holds that connection until AcceptSocket takes it on this same
                                  ' thread. The timeout makes a missing order fail instead of
                                  ' hanging.
                                  order = kitchen.AcceptSocket()
                                  order.ReceiveTimeout = 5000
                              End Sub
                Dim status = Find(Of TextBox)(form, "txtMessage")
                Dim sendOrder = Sub(number As Integer)
                                    Click(form, "btnSend")
                                    ' The order number goes up with each send and is not reset by
                                    ' reconnecting: 1, 2, then 3. Dishes follow as their label
                                    ' texts, so the milk button sends "milk".
                                    Dim expected = "单号：" & number & vbCrLf & "称呼：李女士" & vbCrLf & "位置：3车厢8号位" & vbCrLf &
                                                   "电话：13900000000" & vbCrLf & "餐品：" & vbCrLf & "milk" & vbCrLf & "Donut" & vbCrLf
                                    Assert.Equal(expected, Find(Of TextBox)(form, "lbSend").Text)
                                    Dim bytes = Encoding.Unicode.GetBytes(expected)
                                    Dim received(bytes.Length - 1) As Byte
                                    Dim count = 0
                                    ' One Receive may return only part of the bytes, so reading
                                    ' continues until the whole UTF-16 order has arrived.
                                    Do While count < bytes.Length
                                        count += order.Receive(received, count, bytes.Length - count, SocketFlags.None)
                                    Loop
                                    Assert.Equal(expected, Encoding.Unicode.GetString(received))
                                    ' The status line reports UTF-16 bytes, two per character, not
                                    ' characters.
                                    Assert.EndsWith("传送了 " & bytes.Length & " 个元组位的资料 !!" & vbCrLf, status.Text)
                                End Sub
                ' Each reply is awaited before the next, so that TCP does not merge two into one read.
                Dim replies = Find(Of TextBox)(form, "txtReceive")
                Dim shown = ""
                Dim reply = Sub(text As String, announced As Integer)
                                order.Send(Encoding.Unicode.GetBytes(text))
                                shown &= text & vbCrLf
                                ' The reply box shows each reply on its own line, followed by one
                                ' more line break.
                                WaitFor(Function() replies.Text = shown & vbCrLf)
                                Assert.Equal(announced, dialogs.Where(Function(d) d.Contains("订单已受理")).Count())
                            End Sub
                connect()
                Try
                    Assert.Equal("连线至远端 Socket ........." & vbCrLf, status.Text)
                    sendOrder(1)
                    sendOrder(2)
                    reply("收到订单", 1)
                    ' This reply contains the first one's text, yet it must not add another
                    ' acceptance dialog, so the count stays 1.
                    reply("未收到订单", 1)
                    ' Connecting again closes the connection before and goes on over the new one.
                    Dim before = order
                    connect()
                    ' A zero-byte read means the form closed the old connection in an orderly way;
                    ' without that close, this read would wait out the five-second timeout and
                    ' throw.
                    Assert.Equal(0, before.Receive(New Byte(0) {}))
                    before.Close()
                    sendOrder(3)
                    reply("收到订单", 2)
                    ' When the kitchen closes the connection, the box keeps what it showed.
                    order.Close()
                    ' Messages are pumped for half a second so the form can notice the closed
                    ' connection before its box is checked.
                    Dim until As Date = Date.Now.AddMilliseconds(500)
                    Do While Date.Now < until
                        Application.DoEvents()
                    Loop
                    Assert.Equal(shown & vbCrLf, replies.Text)
                Finally
                    ' Both ends and the listener are closed even when an assertion failed, so no
                    ' socket outlives the test.
                    form.CloseConnection()
                    order.Close()
                    kitchen.Stop()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub ConnectionAndSendErrorsShowTheirMessageAndCarryOn()
        Dim closed As New TcpListener(IPAddress.Loopback, 0)
        closed.Start()
        Dim port = CType(closed.LocalEndpoint, IPEndPoint).Port
        ' The listener is stopped at once, so nothing accepts on that port. The probe records the
        ' platform's own refusal wording for the later comparison.
        closed.Stop()
        Dim refusal As String = Nothing
        Try
            Using probe As New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
                probe.Connect(IPAddress.Loopback, port)
            End Using
        Catch ex As SocketException
            refusal = ex.Message
        End Try
        WithForm(
            Sub(form, dialogs)
                Click(form, "btnSend")
                ' Sending before any connection shows exactly one dialog, carrying the
                ' not-connected socket error text.
                Assert.Contains(New SocketException(SocketError.NotConnected).Message, dialogs.Single())
                Dim address = Find(Of TextBox)(form, "txtAddress")
                Dim portBox = Find(Of TextBox)(form, "txtPort")
                ' A port that is not a number, one too long for a number and one above 65535, then
                ' an address that is a host name: each shows one message and connects nowhere.
                address.Text = "127.0.0.1"
                For Each mistyped In {"abc", "99999999999", "70000"}
                    portBox.Text = mistyped
                    Click(form, "btnConnect")
                Next
                portBox.Text = port.ToString()
                address.Text = "localhost"
                Click(form, "btnConnect")
                ' Three bad ports and one host name give four more dialogs, five in all with the
                ' send error. "99999999999" is too large for an Integer.
                Assert.Equal(5, dialogs.Count)
                address.Text = "127.0.0.1"
                Click(form, "btnConnect")
                ' The last dialog must carry the refusal text, while the status box stays empty
                ' because no connection was ever reported.
                Assert.Contains(refusal, dialogs.Last())
                Assert.Equal("", Find(Of TextBox)(form, "txtMessage").Text)
                Assert.False(form.IsDisposed)
            End Sub)
    End Sub
End Class
