<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each job as a user reaches it: the menu Form3 opens a calculator, whose fields are typed in
''' and whose button is clicked.
''' </summary>
Public Class FormTests

    Private Shared Function Menu() As Form3
        ' Setting the invariant culture on this thread keeps the dotted inputs such as "0.8" and
        ' the expected texts such as "4.21" the same on any machine.
        System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.InvariantCulture
        ' My.Forms hands out one default instance per form, reused until it is disposed, so every
        ' test here works on the same windows and the assembly attribute runs the tests one at a
        ' time.
        Dim main = Global.ElectricCalc.My.MyProject.Forms.Form3
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Clicks the button and closes the message box that the click opens; tells whether one opened.
    ''' </summary>
    Private Shared Function ClickShowsMessage(button As Button) As Boolean
        Dim shown = False
        ' The Windows Forms timer ticks on the UI thread, so its handler can run inside the modal
        ' loop the click starts while PerformClick is still blocked.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' The first open modal form is taken as the message box;
                                       ' closing it ends the modal loop and lets PerformClick
                                       ' return.
                                       Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                       If box IsNot Nothing Then shown = True : box.Close()
                                   End Sub
            ' The timer must start before the click, because PerformClick does not return until
            ' any modal window it opens is closed.
            timer.Start()
            button.PerformClick()
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub CapacitorBankShowsKvarAndCloses()
        Menu().bt_cap.PerformClick()
        Dim form = Global.ElectricCalc.My.MyProject.Forms.Form1
        form.potativa.Text = "10000"
        form.fpatual.Text = "0.8"
        form.fpdesejado.Text = "0.95"
        form.bt_calcular.PerformClick()
        Assert.Equal("4.21", form.capdif.Text)
        form.Button1.PerformClick()
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub CapacitorBankWithEmptyFieldShowsMessageAndKeepsResult()
        Menu().bt_cap.PerformClick()
        Dim form = Global.ElectricCalc.My.MyProject.Forms.Form1
        form.potativa.Text = ""
        form.fpatual.Text = "0.8"
        form.fpdesejado.Text = "0.95"
        ' The shared form may still hold a result from an earlier test, so the text is captured
        ' before the failing click rather than assumed empty.
        Dim shown = form.capdif.Text
        Assert.True(ClickShowsMessage(form.bt_calcular))
        Assert.Equal(shown, form.capdif.Text)
    End Sub

    <Fact>
    Public Sub TransformerShowsVoltageAndCurrents()
        Menu().bt_transf.PerformClick()
        Dim form = Global.ElectricCalc.My.MyProject.Forms.Form2
        form.pottransf.Text = "75"
        form.tensaoff.Text = "380"
        form.bt_calcular.PerformClick()
        Assert.Equal("219", form.tensaofn.Text)
        Assert.Equal("114.0", form.corrente1.Text)
        Assert.Equal("114.0", form.corrente2.Text)
        ' One empty input is enough for the click to show a message.
        form.pottransf.Text = ""
        Assert.True(ClickShowsMessage(form.bt_calcular))
    End Sub

    <Fact>
    Public Sub CapacitorCurrentShowsAmperes()
        Menu().Button1.PerformClick()
        Dim form = Global.ElectricCalc.My.MyProject.Forms.Form5
        form.potreativa.Text = "100"
        form.vff.Text = "380"
        form.Button1.PerformClick()
        Assert.Equal("151.9", form.inc.Text)
        ' Non-numeric text is refused like an empty field, and the earlier "151.9" stays in place.
        form.vff.Text = "abc"
        Assert.True(ClickShowsMessage(form.Button1))
        Assert.Equal("151.9", form.inc.Text)
    End Sub

    <Fact>
    Public Sub TransformerRatioShowsBothKinds()
        Menu().Button2.PerformClick()
        Dim form = Global.ElectricCalc.My.MyProject.Forms.Form6
        form.vp.Text = "13800"
        form.vs.Text = "220"
        form.Button1.PerformClick()
        Assert.Equal("108.647", form.rtp.Text)
        form.vp2.Text = "13800"
        form.vs2.Text = "220"
        form.Button3.PerformClick()
        Assert.Equal("62.727", form.rtp2.Text)
        ' Both inputs are emptied so that each button meets missing input on its own.
        form.vs.Text = ""
        form.vs2.Text = ""
        Assert.True(ClickShowsMessage(form.Button1))
        Assert.True(ClickShowsMessage(form.Button3))
    End Sub

    <Fact>
    Public Sub CreditsOpenHideAndShowTheSameWindowAgain()
        Dim main = Menu()
        main.bt_cred.PerformClick()
        Dim form = Global.ElectricCalc.My.MyProject.Forms.Form4
        Assert.True(form.Visible)
        form.Button1.PerformClick()
        Assert.False(form.Visible)
        main.bt_cred.PerformClick()
        ' Hiding does not dispose the form, so the menu shows the same instance again.
        Assert.Same(form, Global.ElectricCalc.My.MyProject.Forms.Form4)
        Assert.True(form.Visible)
    End Sub
End Class
