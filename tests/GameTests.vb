''' <summary>The jobs of the menu and the game screen, clicked through Form1 as My.Forms makes it.</summary>
Public Class GameTests

    ''' <summary>
    ''' Reads the pixel at (5, 5), so images are compared by one sample rather than by reference,
    ''' since the picture's image and an ImageList or resource entry need not be the same object;
    ''' the image must be a Bitmap at least 6 by 6 pixels.
    ''' </summary>
    Private Shared Function Colour(ByVal image As Drawing.Image) As Drawing.Color
        Return CType(image, Drawing.Bitmap).GetPixel(5, 5)
    End Function

    <Fact>
    Sub StartOpensTheMenuInTheMainForm()
        Ui.Run(Sub(form)
                   Dim application = Game_Sheep_Barn.My.MyProject.Application
                   ' OnCreateMainForm is Protected, so it is invoked by reflection on the base
                   ' type; the next assertion needs it to pick the very Form1 that Ui.Run took
                   ' from My.Forms on this thread.
                   GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(application, Nothing)
                   Assert.Same(form, application.ApplicationContext.MainForm)
                   Assert.Equal("Sheep Barn", form.Text)
                   ' Only the menu starts visible; the game screen stays hidden until New Game is
                   ' clicked.
                   Assert.True(form.Home1.Visible)
                   Assert.False(form.NewGame1.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub NewGameShowsScoreFoodAndDrainingSheep()
        Ui.Run(Sub(form)
                   ClickPicture(form.Home1.BtnNewGame)
                   Dim game = form.NewGame1
                   Assert.True(game.Visible)
                   Assert.False(form.Home1.Visible)
                   Assert.Equal("0", game.LblSkor.Text)
                   Assert.True(CInt(game.LblJmlPakan.Text) > 0)
                   Dim sheep = game.Controls.OfType(Of Domba)().ToList()
                   Assert.NotEmpty(sheep)
                   ' WaitFor pumps messages for up to 5 s so the game timer can tick, and passes
                   ' only once every sheep's health is below 100.
                   Assert.True(WaitFor(Function() sheep.All(Function(d) d.HealthBar.Value < 100)))
               End Sub)
    End Sub

    <Fact>
    Sub FeedTakesOneFoodAndFillsHealth()
        Ui.Run(Sub(form)
                   ClickPicture(form.Home1.BtnNewGame)
                   Dim game = form.NewGame1
                   Dim stock = CInt(game.LblJmlPakan.Text)
                   ' Lowering health to 50 first makes the later 100 show that feeding refilled
                   ' it, not that it was still full.
                   game.Domba1.HealthBar.Value = 50
                   game.Domba1.Button1.PerformClick()
                   Assert.Equal(stock - 1, CInt(game.LblJmlPakan.Text))
                   Assert.Equal(100, game.Domba1.HealthBar.Value)
               End Sub)
    End Sub

    <Fact>
    Sub FeedWithEmptyStockSaysInsufficientFoodAndLeavesHealthAndWool()
        Ui.Run(Sub(form)
                   ClickPicture(form.Home1.BtnNewGame)
                   Dim game = form.NewGame1
                   game.LblJmlPakan.Text = "0"
                   game.Domba1.HealthBar.Value = 50
                   ' Feeding with no stock opens a modal message, so ClickThroughMessage closes it
                   ' and returns its text; a plain PerformClick would block here.
                   Assert.Equal("Insufficient Food", ClickThroughMessage(game.Domba1.Button1))
                   Assert.Equal("0", game.LblJmlPakan.Text)
                   ' Health may only have fallen, because the timer can tick while the message is
                   ' open.
                   Assert.True(game.Domba1.HealthBar.Value <= 50)
                   game.Domba1.Button2.PerformClick()
                   ' Five feeds that all fail leave the wool unregrown, so the second cut adds
                   ' nothing: the 1000 from the first cut stays 1000.
                   For feed = 1 To 5
                       ClickThroughMessage(game.Domba1.Button1)
                   Next
                   game.Domba1.Button2.PerformClick()
                   Assert.Equal("1000", game.LblSkor.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CutShearsTheSheepAndScores1000()
        Ui.Run(Sub(form)
                   ClickPicture(form.Home1.BtnNewGame)
                   Dim sheep = form.NewGame1.Domba1
                   sheep.Button2.PerformClick()
                   Assert.Equal("1000", form.NewGame1.LblSkor.Text)
                   ' Image 1 of the sheep's ImageList is the shorn look, matched by its sample
                   ' pixel.
                   Assert.Equal(Colour(sheep.ImageList1.Images(1)), Colour(sheep.PictureBox1.Image))
               End Sub)
    End Sub

    <Fact>
    Sub ShornSheepScoresNothingUntilTheFifthFeedRegrowsTheWool()
        Ui.Run(Sub(form)
                   ClickPicture(form.Home1.BtnNewGame)
                   Dim sheep = form.NewGame1.Domba1
                   sheep.Button2.PerformClick()
                   ' Cutting again while shorn leaves the score at 1000.
                   sheep.Button2.PerformClick()
                   Assert.Equal("1000", form.NewGame1.LblSkor.Text)
                   ' Four feeds are not enough: the cut after them still scores nothing.
                   For feed = 1 To 4
                       sheep.Button1.PerformClick()
                   Next
                   sheep.Button2.PerformClick()
                   Assert.Equal("1000", form.NewGame1.LblSkor.Text)
                   ' The fifth feed brings back image 0, and the next cut adds 1000 for 2000; the
                   ' starting stock must allow five feeds.
                   sheep.Button1.PerformClick()
                   Assert.Equal(Colour(sheep.ImageList1.Images(0)), Colour(sheep.PictureBox1.Image))
                   sheep.Button2.PerformClick()
                   Assert.Equal("2000", form.NewGame1.LblSkor.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DeadSheepIsRemovedAndBuyPutsANewOneInItsPlace()
        Ui.Run(Sub(form)
                   ClickPicture(form.Home1.BtnNewGame)
                   Dim game = form.NewGame1
                   Dim dying = game.Domba2
                   Assert.False(game.BtnBuy.Enabled)
                   ' At health 2 the timer soon empties the bar, and the dead sheep is disposed
                   ' and leaves the Controls collection.
                   dying.HealthBar.Value = 2
                   Assert.True(WaitFor(Function() dying.IsDisposed))
                   Assert.DoesNotContain(dying, game.Controls.OfType(Of Domba)())
                   ' Buy is enabled by the death and disabled again by the purchase.
                   Assert.True(game.BtnBuy.Enabled)
                   game.BtnBuy.PerformClick()
                   Assert.False(game.BtnBuy.Enabled)
                   ' The bought sheep is matched by the dead one's Left, still readable after
                   ' disposal; its draining health shows it was started.
                   Dim bought = game.Controls.OfType(Of Domba)().Single(Function(d) d.Left = dying.Left AndAlso d IsNot dying)
                   Assert.True(WaitFor(Function() bought.HealthBar.Value < 100))
               End Sub)
    End Sub

    <Fact>
    Sub BackStopsTheSheepShowsTheMenuAndSavesABetterScore()
        Ui.Run(Sub(form)
                   ClickPicture(form.Home1.BtnNewGame)
                   Dim game = form.NewGame1
                   ' One cut gives 1000, which beats the saved best of 0, so Back writes 1000 to
                   ' Skor.txt.
                   game.Domba1.Button2.PerformClick()
                   ClickPicture(game.PictureBox1)
                   Assert.True(form.Home1.Visible)
                   Assert.False(game.Visible)
                   Assert.Equal("1000", IO.File.ReadAllText("Skor.txt"))
                   Dim health = game.Domba1.HealthBar.Value
                   ' A condition that never holds just pumps messages for about 300 ms; unchanged
                   ' health then shows Back stopped the sheep.
                   WaitFor(Function() False, 300)
                   Assert.Equal(health, game.Domba1.HealthBar.Value)
                   ClickPicture(form.Home1.BtnNewGame)
                   ' Opening New Game again restarts the draining.
                   Assert.True(WaitFor(Function() game.Domba1.HealthBar.Value < health))
               End Sub)
    End Sub

    <Fact>
    Sub BackKeepsTheSavedScoreWhenItIsNotBeaten()
        Ui.Run(Sub(form)
                   ClickPicture(form.Home1.BtnNewGame)
                   form.NewGame1.Domba1.Button2.PerformClick()
                   ClickPicture(form.NewGame1.PictureBox1)
                   ' 1000 does not beat the saved 5000, so the file keeps 5000.
                   Assert.Equal("5000", IO.File.ReadAllText("Skor.txt"))
               End Sub, best:="5000")
    End Sub

    <Fact>
    Sub HighScoreShowsTheSavedScoreOnTopAfterAGame()
        Ui.Run(Sub(form)
                   ClickPicture(form.Home1.BtnHighScore)
                   ' Single fails unless the form holds exactly one HighScore screen; Label1 shows
                   ' the 2500 written to Skor.txt.
                   Dim screen = form.Controls.OfType(Of HighScore)().Single()
                   Assert.Equal("2500", screen.Label1.Text)
                   ClickPicture(screen.PictureBox1)
                   Assert.Equal(New Control() {form.Home1}, VisibleScreens(form))
                   ClickPicture(form.Home1.BtnNewGame)
                   ' Three cuts give 3000, which beats 2500 and is saved on Back.
                   For Each sheep In {form.NewGame1.Domba1, form.NewGame1.Domba2, form.NewGame1.Domba3}
                       sheep.Button2.PerformClick()
                   Next
                   ClickPicture(form.NewGame1.PictureBox1)
                   ClickPicture(form.Home1.BtnHighScore)
                   ' The same screen object returns as the only visible control, and its score now
                   ' follows the file written after the game.
                   Assert.Equal(New Control() {screen}, VisibleScreens(form))
                   Assert.Equal("3000", screen.Label1.Text)
               End Sub, best:="2500")
    End Sub

    <Fact>
    Sub CreditShowsTheCreditsPictureOnTopAfterAGame()
        Ui.Run(Sub(form)
                   ClickPicture(form.Home1.BtnNewGame)
                   ClickPicture(form.NewGame1.PictureBox1)
                   ClickPicture(form.Home1.BtnCredit)
                   Dim screen = form.Controls.OfType(Of Credit)().Single()
                   ' Only the Credit screen is visible after a game, so it shows over the hidden
                   ' game and menu.
                   Assert.Equal(New Control() {screen}, VisibleScreens(form))
                   ' The background's sample pixel must match the credit_pas_entek resource.
                   Assert.Equal(Colour(Game_Sheep_Barn.My.Resources.credit_pas_entek), Colour(screen.BackgroundImage))
                   ClickPicture(screen.PictureBox1)
                   Assert.Equal(New Control() {form.Home1}, VisibleScreens(form))
               End Sub)
    End Sub
End Class
