''' <summary>
''' Drives Form1 through its three buttons the way a user would, setting radio buttons and text
''' boxes by name and reading results back from other controls. Each test shows a fresh form inside
''' a Using block, so no state carries over between tests. Button1 fills money and Button2 fills
''' use. Button3 reads both, so its tests click the first two buttons before it. Error cases go
''' through BoxTextAfterClick, because the modal message box would otherwise stall the test.
''' </summary>
Public Class Form1Tests

    ' Shows Form1 as the program does, so that PerformClick reaches its handlers.
    Private Function ShownForm() As しせつせっち.Form1
        Dim f As New しせつせっち.Form1
        f.Show()
        Return f
    End Function

    ' The form's controls are Friend, so a test reaches them by name.
    Private Function Find(ByVal f As Form, ByVal name As String) As Object
        ' Searches nested containers too. Index 0 takes the first match, and a name that matches
        ' no control throws instead of returning Nothing.
        Return f.Controls.Find(name, True)(0)
    End Function

    ' Clicks the button and returns the text of the message box that the click opens (Mono's box keeps it in
    ' msgbox_text), closing the box.
    Private Function BoxTextAfterClick(ByVal f As Form, ByVal button As Object) As String
        Dim text As String = Nothing
        ' A WinForms timer ticks on the UI thread, so it still fires while PerformClick is blocked
        ' inside the message box's own message loop.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' The open forms are copied to a list first, because closing
                                   ' one inside the loop would change the collection being
                                   ' enumerated.
                                   For Each open As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                                       If open IsNot f Then
                                           text = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open)
                                           ' Stopping the timer keeps later ticks from searching
                                           ' for a box again.
                                           timer.Stop()
                                           open.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        ' Returns only after the box has closed. If the click opens no box, text stays Nothing.
        button.PerformClick()
        timer.Dispose()
        Return text
    End Function

    <Fact>
    Public Sub Button1SetsTheFeeForEachLineType()
        Using f = ShownForm()
            Find(f, "ka").Checked = True
            Find(f, "Button1").PerformClick()
            Assert.Equal("37800", Find(f, "money").Text)
            Find(f, "twoWire").Checked = True
            Find(f, "Button1").PerformClick()
            Assert.Equal("37800", Find(f, "money").Text)
            Find(f, "ftth").Checked = True
            Find(f, "Button1").PerformClick()
            Assert.Equal("53550", Find(f, "money").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Button1WithNoLineTypeShowsTheErrorAndSetsNoFee()
        Using f = ShownForm()
            Assert.Equal("ご利用の種類が選択されていません。", BoxTextAfterClick(f, Find(f, "Button1")))
            Assert.Equal("", Find(f, "money").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Button2TurnsYearsAndMonthsIntoMonths()
        Using f = ShownForm()
            Find(f, "ye").Text = "2"
            Find(f, "months").Text = "3"
            Find(f, "Button2").PerformClick()
            ' Two years and three months come to 2 * 12 + 3 = 27 months.
            Assert.Equal("27", Find(f, "use").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Button2WithAnEmptyOrNonNumericFieldShowsTheError()
        Using f = ShownForm()
            ' months is left empty, so the first click hits the empty case. The second click sets
            ' months to text that is not a number.
            Find(f, "ye").Text = "2"
            Assert.Equal("利用期間を入力してください。", BoxTextAfterClick(f, Find(f, "Button2")))
            Assert.Equal("", Find(f, "use").Text)
            Find(f, "months").Text = "abc"
            Assert.Equal("利用期間を入力してください。", BoxTextAfterClick(f, Find(f, "Button2")))
            Assert.Equal("", Find(f, "use").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Button3SetsTheFeeBesideTheLightPlanTotal()
        Using f = ShownForm()
            Find(f, "ftth").Checked = True
            Find(f, "Button1").PerformClick()
            Find(f, "ye").Text = "2"
            Find(f, "months").Text = "3"
            Find(f, "Button2").PerformClick()
            Find(f, "Button3").PerformClick()
            Assert.Equal("53550", Find(f, "TextBox2").Text)
            Assert.Equal("27", Find(f, "TextBox3").Text)
            Assert.Equal("7087.5", Find(f, "TextBox4").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Button3WithoutFeeOrNumericMonthsShowsTheErrorAndFillsNothing()
        Using f = ShownForm()
            Find(f, "ka").Checked = True
            ' This sets money, but use is still empty, so the first Button3 click fails on the
            ' missing months.
            Find(f, "Button1").PerformClick()
            Assert.Equal("入力されていない項目があります。", BoxTextAfterClick(f, Find(f, "Button3")))
            Assert.Equal("", Find(f, "TextBox2").Text & Find(f, "TextBox3").Text & Find(f, "TextBox4").Text)
            ' money still holds the fee here, so this click fails only on the non-numeric months.
            Find(f, "use").Text = "abc"
            Assert.Equal("入力されていない項目があります。", BoxTextAfterClick(f, Find(f, "Button3")))
            Assert.Equal("", Find(f, "TextBox2").Text & Find(f, "TextBox3").Text & Find(f, "TextBox4").Text)
        End Using
    End Sub
End Class
