' Runs a typing game in which fifteen word clouds drift leftward across the form and the player
' types the selected cloud's word one letter at a time. Timer1_Tick moves every cloud 10 pixels
' per tick. It shows a cloud while its left edge is above 32 and at most 620, and counts a miss
' when a cloud leaves with text still in it. It also refills clouds 1–8 and then 9–15 with new
' words and far-right positions, one half at a time. The key handlers on WriteBox1 move the
' selection among clouds in play through next_cloud and previous_cloud, and match typed characters
' against the selected word. All of these share the per-cloud "yes"/"no" string flags, the
' position integers and which_char, and missed() ends play at the sixth miss by stopping the
' timer.
Imports AxRichTextLib

''' <summary>
''' Each of the fifteen clouds has its own numbered copy of every field and of every block in the
''' methods below, so a rule changed for one cloud has to be changed in each numbered copy to keep
''' the clouds consistent.
''' </summary>
Public Class CloudsGameForm

#Region "CONSTANTS AND VARIABLES"
    ''' <summary>
    ''' Top edge of each cloud picture. Load gives four rows that repeat every four clouds (328,
    ''' 235, 146, 45), so clouds 1, 5, 9 and 13 share the lowest row. Only Load sets them;
    ''' Timer1_Tick reapplies them on every tick.
    ''' </summary>
    Dim top1 As Integer
    Dim top2 As Integer
    Dim top3 As Integer
    Dim top4 As Integer
    Dim top5 As Integer
    Dim top6 As Integer
    Dim top7 As Integer
    Dim top8 As Integer
    Dim top9 As Integer
    Dim top10 As Integer
    Dim top11 As Integer
    Dim top12 As Integer
    Dim top13 As Integer
    Dim top14 As Integer
    Dim top15 As Integer

    ''' <summary>
    ''' Top edge of each cloud's word box, set in Load to 58 below its picture top (328 gives 386,
    ''' 45 gives 103), so the box keeps a fixed offset from its picture wherever the pair moves.
    ''' </summary>
    Dim ttop1 As Integer
    Dim ttop2 As Integer
    Dim ttop3 As Integer
    Dim ttop4 As Integer
    Dim ttop5 As Integer
    Dim ttop6 As Integer
    Dim ttop7 As Integer
    Dim ttop8 As Integer
    Dim ttop9 As Integer
    Dim ttop10 As Integer
    Dim ttop11 As Integer
    Dim ttop12 As Integer
    Dim ttop13 As Integer
    Dim ttop14 As Integer
    Dim ttop15 As Integer

    ''' <summary>
    ''' Shared horizontal position of a cloud's picture and word box. Load spaces them 107 apart
    ''' from 620. The tick lowers each by 10 while it is above 0, treats 32 or less as gone, and
    ''' moves a whole half far right on a refill. The typing handler sets a value to 20 to remove a
    ''' finished word on the next tick.
    ''' </summary>
    Dim left1 As Integer
    Dim left2 As Integer
    Dim left3 As Integer
    Dim left4 As Integer
    Dim left5 As Integer
    Dim left6 As Integer
    Dim left7 As Integer
    Dim left8 As Integer
    Dim left9 As Integer
    Dim left10 As Integer
    Dim left11 As Integer
    Dim left12 As Integer
    Dim left13 As Integer
    Dim left14 As Integer
    Dim left15 As Integer

    ''' <summary>
    ''' Refill request read at the end of Timer1_Tick. A value of 1 means no refill, 2 refills
    ''' clouds 1–8 and 3 refills clouds 9–15. Each refill branch sets it back to 1 in the same tick.
    ''' </summary>
    Dim which_round As Integer

    ''' <summary>
    ''' Set to "yes" while the cloud is in play, by the tick's visibility pass, and set to "no" by
    ''' the cloud's exit block. Only clouds marked "yes" can take the selection or accept typed
    ''' letters. Load starts every one at "no".
    ''' </summary>
    Dim cloud1 As String
    Dim cloud2 As String
    Dim cloud3 As String
    Dim cloud4 As String
    Dim cloud5 As String
    Dim cloud6 As String
    Dim cloud7 As String
    Dim cloud8 As String
    Dim cloud9 As String
    Dim cloud10 As String
    Dim cloud11 As String
    Dim cloud12 As String
    Dim cloud13 As String
    Dim cloud14 As String
    Dim cloud15 As String

    ''' <summary>
    ''' A value of "yes" marks the selected cloud. Load selects cloud 1, and next_cloud,
    ''' previous_cloud and the exit blocks move the mark by setting one flag to "no" and another to
    ''' "yes". The flags other than current1 start as Nothing, which VB compares unequal to "yes". A
    ''' cloud accepts typing only when both its cloudN and currentN are "yes".
    ''' </summary>
    Dim current1 As String
    Dim current2 As String
    Dim current3 As String
    Dim current4 As String
    Dim current5 As String
    Dim current6 As String
    Dim current7 As String
    Dim current8 As String
    Dim current9 As String
    Dim current10 As String
    Dim current11 As String
    Dim current12 As String
    Dim current13 As String
    Dim current14 As String
    Dim current15 As String

    ''' <summary>
    ''' Copy of the selector shape's left edge. The tick lowers it by 10 along with the clouds and
    ''' writes it back to shp_select.Left, so the selector drifts with the cloud it marks. Every
    ''' selection move sets it to the target cloud's left minus 18.
    ''' </summary>
    Dim shp_select_Left As Integer
    ''' <summary>
    ''' One-based position, within the selected word, of the next letter to match. It goes back to 1
    ''' whenever the selection moves or a word is finished, so progress on a word is lost if the
    ''' player moves away and comes back.
    ''' </summary>
    Dim which_char As Integer
    ''' <summary>
    ''' Chooses between two replacement lists for clouds 1–8 at each round-2 refill and is flipped
    ''' there. The round-3 refill for clouds 9–15 reads it without flipping it, so clouds 9–15
    ''' follow whichever list the last round-2 refill chose.
    ''' </summary>
    Dim changetext As Integer
    ''' <summary>
    ''' Set to 0 when cloud 15's word is finished. While it is 0, cloud 15's exit does not request
    ''' the round-3 refill; cloud 1's exit block requests it instead and sets this back to 1.
    ''' </summary>
    Dim round_premit As Integer

    ''' <summary>
    ''' Number of clouds that left with a word still in them. missed() shows one of seven images for
    ''' it and ends play at 6.
    ''' </summary>
    Dim missedno As Integer

    ''' <summary>
    ''' A 16-point regular font built by CreateFont from times.ttf in the Fonts folder under the
    ''' application's base directory. As a field initializer it runs when the form object is
    ''' constructed, before Load, which gives this one instance to all fifteen word boxes and to
    ''' WriteBox1.
    ''' </summary>
    Dim EngTimesNewRomanFont16 As System.Drawing.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 16, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)

#End Region

    ''' <summary>
    ''' Centers every word box by selecting its whole text and setting SelAlignment. It works on the
    ''' text present when it runs, so Load and both refill branches call it right after they replace
    ''' the words. It leaves each box's text selected, and the typing handler sets its own selection
    ''' before coloring letters.
    ''' </summary>
    Private Sub text_align_color()
        CloudText1.SelStart = 0
        CloudText1.SelLength = Len(CloudText1.Text)
        CloudText1.SelAlignment = HorizontalAlignment.Center

        CloudText2.SelStart = 0
        CloudText2.SelLength = Len(CloudText2.Text)
        CloudText2.SelAlignment = HorizontalAlignment.Center

        CloudText3.SelStart = 0
        CloudText3.SelLength = Len(CloudText3.Text)
        CloudText3.SelAlignment = HorizontalAlignment.Center

        CloudText4.SelStart = 0
        CloudText4.SelLength = Len(CloudText4.Text)
        CloudText4.SelAlignment = HorizontalAlignment.Center

        CloudText5.SelStart = 0
        CloudText5.SelLength = Len(CloudText5.Text)
        CloudText5.SelAlignment = HorizontalAlignment.Center

        CloudText6.SelStart = 0
        CloudText6.SelLength = Len(CloudText6.Text)
        CloudText6.SelAlignment = HorizontalAlignment.Center

        CloudText7.SelStart = 0
        CloudText7.SelLength = Len(CloudText7.Text)
        CloudText7.SelAlignment = HorizontalAlignment.Center

        CloudText8.SelStart = 0
        CloudText8.SelLength = Len(CloudText8.Text)
        CloudText8.SelAlignment = HorizontalAlignment.Center

        CloudText9.SelStart = 0
        CloudText9.SelLength = Len(CloudText9.Text)
        CloudText9.SelAlignment = HorizontalAlignment.Center

        CloudText10.SelStart = 0
        CloudText10.SelLength = Len(CloudText10.Text)
        CloudText10.SelAlignment = HorizontalAlignment.Center

        CloudText11.SelStart = 0
        CloudText11.SelLength = Len(CloudText11.Text)
        CloudText11.SelAlignment = HorizontalAlignment.Center

        CloudText12.SelStart = 0
        CloudText12.SelLength = Len(CloudText12.Text)
        CloudText12.SelAlignment = HorizontalAlignment.Center

        CloudText13.SelStart = 0
        CloudText13.SelLength = Len(CloudText13.Text)
        CloudText13.SelAlignment = HorizontalAlignment.Center

        CloudText14.SelStart = 0
        CloudText14.SelLength = Len(CloudText14.Text)
        CloudText14.SelAlignment = HorizontalAlignment.Center

        CloudText15.SelStart = 0
        CloudText15.SelLength = Len(CloudText15.Text)
        CloudText15.SelAlignment = HorizontalAlignment.Center
    End Sub

    ''' <summary>
    ''' Moves the selection back to the nearest earlier cloud in play, wrapping from cloud 1 to
    ''' cloud 15. The first fifteen branches handle the case where the cloud just before the
    ''' selected one is in play. They put the selector 8 pixels above that cloud's picture row and
    ''' 18 pixels to its left, then move the mark. Otherwise a fallback branch shifts the mark back
    ''' one cloud without moving the shape and calls this method again, skipping one absent cloud
    ''' per call. The caller must make sure some cloud is in play, or no branch ever ends the
    ''' recursion.
    ''' </summary>
    Private Sub previous_cloud()
        ' Example: current5 is "yes", cloud4 is out of play and cloud3 is in play. No direct
        ' branch matches, so the current5 fallback marks current4 and recurses. That call matches
        ' cloud3 with current4 and moves the selector to top 138 at left3 − 18.
        If cloud15 = "yes" And current1 = "yes" Then
            ' Wrap case from cloud 1 back to cloud 15, whose picture row at 146 puts the selector
            ' at 138.
            shp_select.Top = 138
            shp_select.Left = left15 - 18
            shp_select_Left = left15 - 18
            current1 = "no"
            current15 = "yes"

        ElseIf cloud1 = "yes" And current2 = "yes" Then
            shp_select.Top = 320
            shp_select.Left = left1 - 18
            shp_select_Left = left1 - 18
            current2 = "no"
            current1 = "yes"

        ElseIf cloud2 = "yes" And current3 = "yes" Then
            shp_select.Top = 227
            shp_select.Left = left2 - 18
            shp_select_Left = left2 - 18
            current3 = "no"
            current2 = "yes"

        ElseIf cloud3 = "yes" And current4 = "yes" Then

            shp_select.Top = 138
            shp_select.Left = left3 - 18
            shp_select_Left = left3 - 18
            current4 = "no"
            current3 = "yes"

        ElseIf cloud4 = "yes" And current5 = "yes" Then

            shp_select.Top = 37
            shp_select.Left = left4 - 18
            shp_select_Left = left4 - 18
            current5 = "no"
            current4 = "yes"

        ElseIf cloud5 = "yes" And current6 = "yes" Then

            shp_select.Top = 320
            shp_select.Left = left5 - 18
            shp_select_Left = left5 - 18
            current6 = "no"
            current5 = "yes"

        ElseIf cloud6 = "yes" And current7 = "yes" Then

            shp_select.Top = 227
            shp_select.Left = left6 - 18
            shp_select_Left = left6 - 18
            current7 = "no"
            current6 = "yes"

        ElseIf cloud7 = "yes" And current8 = "yes" Then

            shp_select.Top = 138
            shp_select.Left = left7 - 18
            shp_select_Left = left7 - 18
            current8 = "no"
            current7 = "yes"

        ElseIf cloud8 = "yes" And current9 = "yes" Then

            shp_select.Top = 37
            shp_select.Left = left8 - 18
            shp_select_Left = left8 - 18
            current9 = "no"
            current8 = "yes"

        ElseIf cloud9 = "yes" And current10 = "yes" Then

            shp_select.Top = 320
            shp_select.Left = left9 - 18
            shp_select_Left = left9 - 18
            current10 = "no"
            current9 = "yes"

        ElseIf cloud10 = "yes" And current11 = "yes" Then

            shp_select.Top = 227
            shp_select.Left = left10 - 18
            shp_select_Left = left10 - 18
            current11 = "no"
            current10 = "yes"

        ElseIf cloud11 = "yes" And current12 = "yes" Then

            shp_select.Top = 138
            shp_select.Left = left11 - 18
            shp_select_Left = left11 - 18
            current12 = "no"
            current11 = "yes"

        ElseIf cloud12 = "yes" And current13 = "yes" Then

            shp_select.Top = 37
            shp_select.Left = left12 - 18
            shp_select_Left = left12 - 18
            current13 = "no"
            current12 = "yes"

        ElseIf cloud13 = "yes" And current14 = "yes" Then

            shp_select.Top = 320
            shp_select.Left = left13 - 18
            shp_select_Left = left13 - 18
            current14 = "no"
            current13 = "yes"

        ElseIf cloud14 = "yes" And current15 = "yes" Then

            shp_select.Top = 227
            shp_select.Left = left14 - 18
            shp_select_Left = left14 - 18
            current15 = "no"
            current14 = "yes"

        ElseIf current1 = "yes" Then
            current1 = "no"
            current15 = "yes"
            previous_cloud()
        ElseIf current2 = "yes" Then
            current2 = "no"
            current1 = "yes"
            previous_cloud()
        ElseIf current3 = "yes" Then
            current3 = "no"
            current2 = "yes"
            previous_cloud()
        ElseIf current4 = "yes" Then
            current4 = "no"
            current3 = "yes"
            previous_cloud()

        ElseIf current5 = "yes" Then
            current5 = "no"
            current4 = "yes"
            previous_cloud()
        ElseIf current6 = "yes" Then
            current6 = "no"
            current5 = "yes"
            previous_cloud()
        ElseIf current7 = "yes" Then
            current7 = "no"
            current6 = "yes"
            previous_cloud()
        ElseIf current8 = "yes" Then
            current8 = "no"
            current7 = "yes"
            previous_cloud()
        ElseIf current9 = "yes" Then
            current9 = "no"
            current8 = "yes"
            previous_cloud()

        ElseIf current10 = "yes" Then
            current10 = "no"
            current9 = "yes"
            previous_cloud()
        ElseIf current11 = "yes" Then
            current11 = "no"
            current10 = "yes"
            previous_cloud()

        ElseIf current12 = "yes" Then
            current12 = "no"
            current11 = "yes"
            previous_cloud()
        ElseIf current13 = "yes" Then
            current13 = "no"
            current12 = "yes"
            previous_cloud()
        ElseIf current14 = "yes" Then
            current14 = "no"
            current13 = "yes"
            previous_cloud()
        ElseIf current15 = "yes" Then
            current15 = "no"
            current14 = "yes"
            previous_cloud()

        End If
    End Sub

    ''' <summary>
    ''' Mirror of previous_cloud that moves the selection forward to the nearest later cloud in
    ''' play, wrapping from cloud 15 to cloud 1. It uses the same placement (picture row minus 8,
    ''' left minus 18) and the same skip-by-recursion fallback. If only the selected cloud is in
    ''' play, the recursion walks the mark all the way round and reselects that same cloud. Any
    ''' exception raised inside is caught and discarded, leaving the flags as far as they had been
    ''' changed.
    ''' </summary>
    Private Sub next_cloud()
        Try
            ' Example: current2 is "yes", cloud3 is out of play and cloud4 is in play. No direct
            ' branch matches, so the fallback marks current3 and recurses. The next call matches
            ' cloud4 with current3 and puts the selector at top 37 and left4 − 18.
            If cloud1 = "yes" And current15 = "yes" Then
                shp_select.Top = 320
                shp_select.Left = left1 - 18
                shp_select_Left = left1 - 18
                current15 = "no"
                current1 = "yes"

            ElseIf cloud2 = "yes" And current1 = "yes" Then
                shp_select.Top = 227
                shp_select.Left = left2 - 18
                shp_select_Left = left2 - 18
                current1 = "no"
                current2 = "yes"

            ElseIf cloud3 = "yes" And current2 = "yes" Then
                shp_select.Top = 138
                shp_select.Left = left3 - 18
                shp_select_Left = left3 - 18
                current2 = "no"
                current3 = "yes"

            ElseIf cloud4 = "yes" And current3 = "yes" Then
                shp_select.Top = 37
                shp_select.Left = left4 - 18
                shp_select_Left = left4 - 18
                current3 = "no"
                current4 = "yes"

            ElseIf cloud5 = "yes" And current4 = "yes" Then
                shp_select.Top = 320
                shp_select.Left = left5 - 18
                shp_select_Left = left5 - 18
                current4 = "no"
                current5 = "yes"

            ElseIf cloud6 = "yes" And current5 = "yes" Then
                shp_select.Top = 227
                shp_select.Left = left6 - 18
                shp_select_Left = left6 - 18
                current5 = "no"
                current6 = "yes"

            ElseIf cloud7 = "yes" And current6 = "yes" Then
                shp_select.Top = 138
                shp_select.Left = left7 - 18
                shp_select_Left = left7 - 18
                current6 = "no"
                current7 = "yes"

            ElseIf cloud8 = "yes" And current7 = "yes" Then
                shp_select.Top = 37
                shp_select.Left = left8 - 18
                shp_select_Left = left8 - 18
                current7 = "no"
                current8 = "yes"

            ElseIf cloud9 = "yes" And current8 = "yes" Then
                shp_select.Top = 320
                shp_select.Left = left9 - 18
                shp_select_Left = left9 - 18
                current8 = "no"
                current9 = "yes"

            ElseIf cloud10 = "yes" And current9 = "yes" Then
                shp_select.Top = 227
                shp_select.Left = left10 - 18
                shp_select_Left = left10 - 18
                current9 = "no"
                current10 = "yes"

            ElseIf cloud11 = "yes" And current10 = "yes" Then
                shp_select.Top = 138
                shp_select.Left = left11 - 18
                shp_select_Left = left11 - 18
                current10 = "no"
                current11 = "yes"

            ElseIf cloud12 = "yes" And current11 = "yes" Then
                shp_select.Top = 37
                shp_select.Left = left12 - 18
                shp_select_Left = left12 - 18
                current11 = "no"
                current12 = "yes"

            ElseIf cloud13 = "yes" And current12 = "yes" Then
                shp_select.Top = 320
                shp_select.Left = left13 - 18
                shp_select_Left = left13 - 18
                current12 = "no"
                current13 = "yes"

            ElseIf cloud14 = "yes" And current13 = "yes" Then
                shp_select.Top = 227
                shp_select.Left = left14 - 18
                shp_select_Left = left14 - 18
                current13 = "no"
                current14 = "yes"

            ElseIf cloud15 = "yes" And current14 = "yes" Then
                shp_select.Top = 138
                shp_select.Left = left15 - 18
                shp_select_Left = left15 - 18
                current14 = "no"
                current15 = "yes"

            ElseIf current1 = "yes" Then
                current1 = "no"
                current2 = "yes"
                next_cloud()
            ElseIf current2 = "yes" Then
                current2 = "no"
                current3 = "yes"
                next_cloud()
            ElseIf current3 = "yes" Then
                current3 = "no"
                current4 = "yes"
                next_cloud()
            ElseIf current4 = "yes" Then
                current4 = "no"
                current5 = "yes"
                next_cloud()

            ElseIf current5 = "yes" Then
                current5 = "no"
                current6 = "yes"
                next_cloud()
            ElseIf current6 = "yes" Then
                current6 = "no"
                current7 = "yes"
                next_cloud()
            ElseIf current7 = "yes" Then
                current7 = "no"
                current8 = "yes"
                next_cloud()
            ElseIf current8 = "yes" Then
                current8 = "no"
                current9 = "yes"
                next_cloud()
            ElseIf current9 = "yes" Then
                current9 = "no"
                current10 = "yes"
                next_cloud()

            ElseIf current10 = "yes" Then
                current10 = "no"
                current11 = "yes"
                next_cloud()
            ElseIf current11 = "yes" Then
                current11 = "no"
                current12 = "yes"
                next_cloud()
            ElseIf current12 = "yes" Then
                current12 = "no"
                current13 = "yes"
                next_cloud()

            ElseIf current13 = "yes" Then
                current13 = "no"
                current14 = "yes"
                next_cloud()
            ElseIf current14 = "yes" Then
                current14 = "no"
                current15 = "yes"
                next_cloud()
            ElseIf current15 = "yes" Then
                ' Wrap case: the mark passes from cloud 15 to cloud 1, so the search continues
                ' round the ring instead of stopping at the last cloud.
                current15 = "no"
                current1 = "yes"
                next_cloud()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the image for the current miss count, taken from the picture boxes on
    ''' ImageCollectionForm4. At six or more misses it also ends play. Timer1 stops, so clouds no
    ''' longer move or leave; the selector shape is hidden, the game-over picture appears and focus
    ''' goes to BtnNext. Timer1_Tick calls this right after each increment of missedno.
    ''' </summary>
    Private Sub missed()
        ' Each count from 0 to 5 has its own image, chosen by an exact comparison.
        If missedno = 0 Then
            Me.MissedImage.Image = ImageCollectionForm4.CloudMissed0.Image
        ElseIf missedno = 1 Then
            Me.MissedImage.Image = ImageCollectionForm4.CloudMissed1.Image
        ElseIf missedno = 2 Then
            Me.MissedImage.Image = ImageCollectionForm4.CloudMissed2.Image
        ElseIf missedno = 3 Then
            Me.MissedImage.Image = ImageCollectionForm4.CloudMissed3.Image
        ElseIf missedno = 4 Then
            Me.MissedImage.Image = ImageCollectionForm4.CloudMissed4.Image
        ElseIf missedno = 5 Then
            Me.MissedImage.Image = ImageCollectionForm4.CloudMissed5.Image
        ElseIf missedno >= 6 Then
            Me.MissedImage.Image = ImageCollectionForm4.CloudMissed6.Image
            ' Exits are detected only in Timer1_Tick, so stopping the timer freezes the clouds and
            ' stops any further misses from being counted.
            Timer1.Enabled = False
            Me.Timer1.Enabled = False
            Me.shp_select.Visible = False
            Me.GameOverPicture.Visible = True
            BtnNext.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sets up a new game. It hides all clouds, resets the counters, applies the font and loads one
    ''' of twelve word lists picked by Which_Para, then centers the words. Next it sets the fixed
    ''' rows and starting positions, selects cloud 1 and marks every cloud out of play. If
    ''' Which_Para is outside 1 to 12, no word texts are assigned here. The order matters:
    ''' text_align_color must come after the texts.
    ''' </summary>
    Private Sub CloudsGameForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call PlaceTheFormInCenter(MainMDIForm, Me)
        ' Every cloud starts hidden. The tick's visibility pass shows each one only once its left
        ' edge comes down to 620 or less.
        Me.CloudText1.Visible = False
        Me.CloudText2.Visible = False
        Me.CloudText3.Visible = False
        Me.CloudText4.Visible = False
        Me.CloudText5.Visible = False
        Me.CloudText6.Visible = False
        Me.CloudText7.Visible = False
        Me.CloudText8.Visible = False
        Me.CloudText9.Visible = False
        Me.CloudText10.Visible = False
        Me.CloudText11.Visible = False
        Me.CloudText12.Visible = False
        Me.CloudText13.Visible = False
        Me.CloudText14.Visible = False
        Me.CloudText15.Visible = False

        Me.imgcloud1.Visible = False
        Me.imgcloud2.Visible = False
        Me.imgcloud3.Visible = False
        Me.imgcloud4.Visible = False
        Me.imgcloud5.Visible = False
        Me.imgcloud6.Visible = False
        Me.imgcloud7.Visible = False
        Me.imgcloud8.Visible = False
        Me.imgcloud9.Visible = False
        Me.imgcloud10.Visible = False
        Me.imgcloud11.Visible = False
        Me.imgcloud12.Visible = False
        Me.imgcloud13.Visible = False
        Me.imgcloud14.Visible = False
        Me.imgcloud15.Visible = False

        ' Matching starts at the first letter. changetext 1 makes the first round-2 refill use its
        ' second list, round_premit 1 lets cloud 15's own exit request the round-3 refill, and
        ' missedno counts up from zero.
        Me.which_char = 1
        Me.changetext = 1
        Me.round_premit = 1
        Me.missedno = 0

        ' All word boxes and WriteBox1 share the single font object created with the form.
        Me.CloudText1.Font = EngTimesNewRomanFont16
        Me.CloudText2.Font = EngTimesNewRomanFont16
        Me.CloudText3.Font = EngTimesNewRomanFont16
        Me.CloudText4.Font = EngTimesNewRomanFont16
        Me.CloudText5.Font = EngTimesNewRomanFont16
        Me.CloudText6.Font = EngTimesNewRomanFont16
        Me.CloudText7.Font = EngTimesNewRomanFont16
        Me.CloudText8.Font = EngTimesNewRomanFont16
        Me.CloudText9.Font = EngTimesNewRomanFont16
        Me.CloudText10.Font = EngTimesNewRomanFont16
        Me.CloudText11.Font = EngTimesNewRomanFont16
        Me.CloudText12.Font = EngTimesNewRomanFont16
        Me.CloudText13.Font = EngTimesNewRomanFont16
        Me.CloudText14.Font = EngTimesNewRomanFont16
        Me.CloudText15.Font = EngTimesNewRomanFont16
        Me.WriteBox1.Font = EngTimesNewRomanFont16

        ' Twelve fixed word lists for the fifteen clouds, chosen by Which_Para. An empty text
        ' makes a blank cloud that passes without a miss and has nothing to type. The tick counts
        ' a miss only for nonempty text, and the typing handler ignores words of length 0.
        If Which_Para = 1 Then
            Me.CloudText1.Text = "dg"
            Me.CloudText2.Text = "dl"
            Me.CloudText3.Text = "ghjk"
            Me.CloudText4.Text = ";kj"
            Me.CloudText5.Text = "dgkj"
            Me.CloudText6.Text = "f'kdkj"
            Me.CloudText7.Text = "gks'k"
            Me.CloudText8.Text = "lkjk"
            Me.CloudText9.Text = ";g"
            Me.CloudText10.Text = "ghjk"
            Me.CloudText11.Text = ";kj"
            Me.CloudText12.Text = "dj"
            Me.CloudText13.Text = "lgkjk"
            Me.CloudText14.Text = "'kdj"
            Me.CloudText15.Text = "lgh"
        ElseIf Which_Para = 2 Then
            Me.CloudText1.Text = "er"
            Me.CloudText2.Text = "ty"
            Me.CloudText3.Text = "p[kr"
            Me.CloudText4.Text = "etky"
            Me.CloudText5.Text = "ou"
            Me.CloudText6.Text = "pedhyk"
            Me.CloudText7.Text = "iku"
            Me.CloudText8.Text = "eyhurk"
            Me.CloudText9.Text = "pkj"
            Me.CloudText10.Text = "djkerh"
            Me.CloudText11.Text = "ou"
            Me.CloudText12.Text = "djuh"
            Me.CloudText13.Text = "puk"
            Me.CloudText14.Text = "uedhuk"
            Me.CloudText15.Text = "uke"
        ElseIf Which_Para = 3 Then
            Me.CloudText1.Text = "/kuoku"
            Me.CloudText2.Text = "/ku"
            Me.CloudText3.Text = "vc"
            Me.CloudText4.Text = ",dk,d"
            Me.CloudText5.Text = "czt"
            Me.CloudText6.Text = "ukjk;.k"
            Me.CloudText7.Text = "vcjkj"
            Me.CloudText8.Text = ""
            Me.CloudText9.Text = "vxz"
            Me.CloudText10.Text = "vcjkj"
            Me.CloudText11.Text = ""
            Me.CloudText12.Text = "vuqdj.k"
            Me.CloudText13.Text = "/;ku"
            Me.CloudText14.Text = ""
            Me.CloudText15.Text = "/kughu"
        ElseIf Which_Para = 4 Then
            Me.CloudText1.Text = "dkL;"
            Me.CloudText2.Text = "jFk"
            Me.CloudText3.Text = ""
            Me.CloudText4.Text = "Hkfj;"
            Me.CloudText5.Text = "dFkk"
            Me.CloudText6.Text = "Hkksjg"
            Me.CloudText7.Text = ""
            Me.CloudText8.Text = ";Fkk"
            Me.CloudText9.Text = "Jhlj"
            Me.CloudText10.Text = ""
            Me.CloudText11.Text = "Js;l"
            Me.CloudText12.Text = ""
            Me.CloudText13.Text = "gkFk"
            Me.CloudText14.Text = "djHkj"
            Me.CloudText15.Text = ""
        ElseIf Which_Para = 5 Then
            Me.CloudText1.Text = "gEekfj'k"
            Me.CloudText2.Text = ""
            Me.CloudText3.Text = "irywe"
            Me.CloudText4.Text = ""
            Me.CloudText5.Text = "eEeh"
            Me.CloudText6.Text = ""
            Me.CloudText7.Text = "lSEiwd"
            Me.CloudText8.Text = ""
            Me.CloudText9.Text = "I;kl"
            Me.CloudText10.Text = "I;klh"
            Me.CloudText11.Text = ""
            Me.CloudText12.Text = "lkfgfR;d"
            Me.CloudText13.Text = ""
            Me.CloudText14.Text = "lkekftd"
            Me.CloudText15.Text = "dPpk"
        ElseIf Which_Para = 6 Then
            Me.CloudText1.Text = ">.Mkokyk"
            Me.CloudText2.Text = ""
            Me.CloudText3.Text = "?keaMh"
            Me.CloudText4.Text = ""
            Me.CloudText5.Text = "XokyVksyh"
            Me.CloudText6.Text = "Bgkdk"
            Me.CloudText7.Text = ""
            Me.CloudText8.Text = "ek.Mkokyk"
            Me.CloudText9.Text = ""
            Me.CloudText10.Text = "fNNkysnj"
            Me.CloudText11.Text = ""
            Me.CloudText12.Text = "fBdkuk"
            Me.CloudText13.Text = "xCcj"
            Me.CloudText14.Text = ""
            Me.CloudText15.Text = "fNNkysnj"
        ElseIf Which_Para = 7 Then
            Me.CloudText1.Text = "fl)kFkZth"
            Me.CloudText2.Text = ""
            Me.CloudText3.Text = "f=Hkqou"
            Me.CloudText4.Text = ""
            Me.CloudText5.Text = "f=ykpuk"
            Me.CloudText6.Text = ""
            Me.CloudText7.Text = "_pk,"
            Me.CloudText8.Text = "_Xosn"
            Me.CloudText9.Text = ""
            Me.CloudText10.Text = "f=firkuk"
            Me.CloudText11.Text = ""
            Me.CloudText12.Text = "_.kk.k"
            Me.CloudText13.Text = ""
            Me.CloudText14.Text = "m)kjdrkZ"
            Me.CloudText15.Text = ""
        ElseIf Which_Para = 8 Then
            Me.CloudText1.Text = "nSfudHkkLdj"
            Me.CloudText2.Text = ""
            Me.CloudText3.Text = "ekr`Hkwfe"
            Me.CloudText4.Text = "tkWUlukjesUV"
            Me.CloudText5.Text = ""
            Me.CloudText6.Text = "ckWEcsxksYMdi"
            Me.CloudText7.Text = "uQhlktkslsQ"
            Me.CloudText8.Text = "jaxkLokehdi"
            Me.CloudText9.Text = ""
            Me.CloudText10.Text = "foosdkuUn"
            Me.CloudText11.Text = "jk/kkeksgudi"
            Me.CloudText12.Text = ""
            Me.CloudText13.Text = "LosVekMsZu"
            Me.CloudText14.Text = "lqtSulcyksd"
            Me.CloudText15.Text = "fnukeuh"
        ElseIf Which_Para = 9 Then
            Me.CloudText1.Text = "jaxkLokehdi"
            Me.CloudText2.Text = "vkxk[kkWdi"
            Me.CloudText3.Text = ""
            Me.CloudText4.Text = "csVudi"
            Me.CloudText5.Text = "ckWEcsxksYMdi"
            Me.CloudText6.Text = ""
            Me.CloudText7.Text = "t;y{ehdi"
            Me.CloudText8.Text = "Mwj.Mdi"
            Me.CloudText9.Text = ""
            Me.CloudText10.Text = "jksclZdi"
            Me.CloudText11.Text = ",stjkdi"
            Me.CloudText12.Text = "jk/kkeksgudi"
            Me.CloudText13.Text = ""
            Me.CloudText14.Text = "vesfjdudi"
            Me.CloudText15.Text = "dksyEcksdi"
        ElseIf Which_Para = 10 Then
            Me.CloudText1.Text = "LVsV~leSu"
            Me.CloudText2.Text = "tqxkUrj"
            Me.CloudText3.Text = ""
            Me.CloudText4.Text = "nSfudHkkLdj"
            Me.CloudText5.Text = "if=dk"
            Me.CloudText6.Text = ""
            Me.CloudText7.Text = "lpZykbV"
            Me.CloudText8.Text = "fo'ofe="
            Me.CloudText9.Text = ""
            Me.CloudText10.Text = "fgUnw"
            Me.CloudText11.Text = "fnukeuh"
            Me.CloudText12.Text = ""
            Me.CloudText13.Text = "ekr`Hkwfe"
            Me.CloudText14.Text = "eFk:Hkwfe"
            Me.CloudText15.Text = "rst"
        ElseIf Which_Para = 11 Then
            Me.CloudText1.Text = "ykjknrk"
            Me.CloudText2.Text = ""
            Me.CloudText3.Text = ":ikfxy"
            Me.CloudText4.Text = ""
            Me.CloudText5.Text = "jktfxy"
            Me.CloudText6.Text = "uQhlktkslsQ"
            Me.CloudText7.Text = ""
            Me.CloudText8.Text = "la/;kfpc"
            Me.CloudText9.Text = "euizhrcjkj"
            Me.CloudText10.Text = ""
            Me.CloudText11.Text = "ohukjtukuh"
            Me.CloudText12.Text = "e/kqlisz"
            Me.CloudText13.Text = ""
            Me.CloudText14.Text = "Lo#ilEir"
            Me.CloudText15.Text = "lqtSulcyksd"
        ElseIf Which_Para = 12 Then
            Me.CloudText1.Text = "LosVekMsZu"
            Me.CloudText2.Text = ""
            Me.CloudText3.Text = "fcLekdZ"
            Me.CloudText4.Text = "tkWUlukjesUV"
            Me.CloudText5.Text = ""
            Me.CloudText6.Text = "lqdjkr"
            Me.CloudText7.Text = ""
            Me.CloudText8.Text = "bczkfgefyadu"
            Me.CloudText9.Text = ""
            Me.CloudText10.Text = "lSeqvytkulu"
            Me.CloudText11.Text = ""
            Me.CloudText12.Text = "pSfuax"
            Me.CloudText13.Text = "egkRekxka/kh"
            Me.CloudText14.Text = ""
            Me.CloudText15.Text = "foosdkuUn"
        End If

        ' Must follow the text assignments above, because the centering applies to the text
        ' present when it runs.
        text_align_color()
        ' The selector tops used in next_cloud, previous_cloud and the tick (320, 227, 138, 37)
        ' are these picture rows minus 8. Changing a row here needs the matching selector top
        ' changed in each of those places.
        Me.top1 = 328
        Me.ttop1 = 386

        Me.top2 = 235
        Me.ttop2 = 293

        Me.top3 = 146
        Me.ttop3 = 204

        Me.top4 = 45
        Me.ttop4 = 103

        Me.top5 = 328
        Me.ttop5 = 386

        Me.top6 = 235
        Me.ttop6 = 293

        Me.top7 = 146
        Me.ttop7 = 204

        Me.top8 = 45
        Me.ttop8 = 103

        Me.top9 = 328
        Me.ttop9 = 386

        Me.top10 = 235
        Me.ttop10 = 293

        Me.top11 = 146
        Me.ttop11 = 204

        Me.top12 = 45
        Me.ttop12 = 103

        Me.top13 = 328
        Me.ttop13 = 386

        Me.top14 = 235
        Me.ttop14 = 293

        Me.top15 = 146
        Me.ttop15 = 204

        ' Cloud 1 is selected before it is in play. cloud1 becomes "yes" on the first tick,
        ' because left1 starts exactly at the 620 visibility limit.
        Me.current1 = "yes"

        ' Spaced 107 apart. Cloud 1 is visible from the first tick. Cloud 2, seen at 727 less 10
        ' per tick, first drops to 620 or less on tick 12 (617), so a new cloud appears about
        ' every 11 ticks.
        Me.left1 = 620
        Me.left2 = 727
        Me.left3 = 834
        Me.left4 = 941
        Me.left5 = 1048
        Me.left6 = 1155
        Me.left7 = 1262
        Me.left8 = 1369
        Me.left9 = 1476
        Me.left10 = 1583
        Me.left11 = 1690
        Me.left12 = 1797
        Me.left13 = 1904
        Me.left14 = 2011
        Me.left15 = 2118

        Me.which_round = 1

        ' 608 is 12 pixels left of cloud 1. Only the shape's Top is set here; its Left is first
        ' written by the tick, which copies this value on every tick.
        Me.shp_select_Left = 608
        Me.shp_select.Top = 320

        ' With every cloud out of play, typing and selection keys have no effect until the first
        ' tick marks cloud 1 in play.
        Me.cloud1 = "no"
        Me.cloud2 = "no"
        Me.cloud3 = "no"
        Me.cloud4 = "no"
        Me.cloud5 = "no"
        Me.cloud6 = "no"
        Me.cloud7 = "no"
        Me.cloud8 = "no"
        Me.cloud9 = "no"
        Me.cloud10 = "no"
        Me.cloud11 = "no"
        Me.cloud12 = "no"
        Me.cloud13 = "no"
        Me.cloud14 = "no"
        Me.cloud15 = "no"

        ' Moved to −500, above the visible area. WriteBox1's key handlers and LblWriteText's text
        ' still take part in the game while they are out of view.
        Me.WriteBox1.Top = -500
        Me.CmdOver.Top = -500
        Me.LblWriteText.Top = -500
    End Sub

    ''' <summary>
    ''' Each time the form becomes active, it is reattached to MainMDIForm and PlaceTheFormInCenter
    ''' is called again with the same arguments Load uses.
    ''' </summary>
    Private Sub CloudsGameForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.MdiParent = MainMDIForm
        Call PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    ''' <summary>
    ''' Shows MenuForm as a child of MainMDIForm before closing this form. BtnCancel and BtnNext do
    ''' exactly the same.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same return to MenuForm as BtnClose. The Escape key in WriteBox1 also arrives here, through
    ''' PerformClick.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    Private Sub CloudText_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloudText1.Enter, CloudText2.Enter, CloudText3.Enter, CloudText4.Enter, CloudText5.Enter, CloudText6.Enter, CloudText7.Enter, CloudText8.Enter, CloudText9.Enter, CloudText10.Enter, CloudText11.Enter, CloudText12.Enter, CloudText13.Enter, CloudText14.Enter, CloudText15.Enter


    End Sub

    ''' <summary>
    ''' Advances the game one step in a fixed order. The steps are exit checks for every cloud, the
    ''' visibility pass, placing every control at its stored position, lowering every position by
    ''' 10, and then the round-2 and round-3 refills. Controls are placed before positions are
    ''' lowered, so each shows the value tested in this tick's checks. A cloud whose left is 32 or
    ''' less goes through its exit block on every tick it stays there, until a refill moves it right
    ''' again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Exit block for cloud 1. Example: from 620, tick 60 sees left1 at 30 and hides the cloud,
        ' so an untyped cloud stays visible for 59 ticks. A word finished by the typing handler
        ' has left1 set to 20 and exits on the next tick with no miss, because its text was
        ' already emptied.
        If left1 <= 32 Then
            imgcloud1.Visible = False
            Me.CloudText1.Visible = False
            ' Only a cloud that still has text counts as missed. Emptying the text afterwards
            ' means the repeat runs of this block on later ticks add no more misses.
            If Len(CloudText1.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText1.Text = ""
            End If
            ' If the leaving cloud held the selection, it passes to cloud 2 at that cloud's row
            ' position: top 227, which is its picture top 235 less 8, and 18 px left of it. As on
            ' a selection key, the typed box is emptied and matching restarts at the first letter.
            If current1 = "yes" Then
                shp_select.Top = 227
                shp_select.Left = left2 - 18
                shp_select_Left = left2 - 18
                current2 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            ' Both flags are cleared even after the handoff above, so the exited cloud can neither
            ' be selected nor typed until the visibility pass puts it back in play.
            current1 = "no"
            cloud1 = "no"
            ' round_premit is 0 only after cloud 15's word was finished. Setting it back to 1
            ' matters because this block runs again on every tick while cloud 1 stays at 32 or
            ' less. Without the reset, each of those ticks would request another round-3 refill.
            If round_premit = 0 Then
                which_round = 3
                round_premit = 1
            End If

        End If

        If left2 <= 32 Then
            imgcloud2.Visible = False
            Me.CloudText2.Visible = False
            If Len(CloudText2.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText2.Text = ""
            End If
            ' The handoff goes to cloud 3 whether or not cloud3 is in play yet. Until its left
            ' reaches 620, the selector travels beside it but no letters match, because the typing
            ' handler also needs cloud3 to be "yes".
            If current2 = "yes" Then
                shp_select.Top = 138
                shp_select.Left = left3 - 18
                shp_select_Left = left3 - 18
                current3 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current2 = "no"
            cloud2 = "no"
        End If

        If left3 <= 32 Then
            imgcloud3.Visible = False
            Me.CloudText3.Visible = False
            If Len(CloudText3.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText3.Text = ""
            End If
            If current3 = "yes" Then
                shp_select.Top = 37
                shp_select.Left = left4 - 18
                shp_select_Left = left4 - 18
                current4 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current3 = "no"
            cloud3 = "no"
        End If

        If left4 <= 32 Then
            imgcloud4.Visible = False
            Me.CloudText4.Visible = False
            If Len(CloudText4.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText4.Text = ""
            End If
            If current4 = "yes" Then
                shp_select.Top = 320
                shp_select.Left = left5 - 18
                shp_select_Left = left5 - 18
                current5 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current4 = "no"
            cloud4 = "no"

        End If

        If left5 <= 32 Then
            imgcloud5.Visible = False
            Me.CloudText5.Visible = False
            If Len(CloudText5.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText5.Text = ""
            End If
            If current5 = "yes" Then
                shp_select.Top = 227
                shp_select.Left = left6 - 18
                shp_select_Left = left6 - 18
                current6 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current5 = "no"
            cloud5 = "no"
        End If

        If left6 <= 32 Then
            imgcloud6.Visible = False
            Me.CloudText6.Visible = False
            If Len(CloudText6.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText6.Text = ""
            End If
            If current6 = "yes" Then
                shp_select.Top = 138
                shp_select.Left = left7 - 18
                shp_select_Left = left7 - 18
                current7 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current6 = "no"
            cloud6 = "no"
        End If

        If left7 <= 32 Then
            imgcloud7.Visible = False
            Me.CloudText7.Visible = False
            If Len(CloudText7.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText7.Text = ""
            End If
            If current7 = "yes" Then
                shp_select.Top = 37
                shp_select.Left = left8 - 18
                shp_select_Left = left8 - 18
                current8 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current7 = "no"
            cloud7 = "no"
        End If

        If left8 <= 32 Then
            imgcloud8.Visible = False
            Me.CloudText8.Visible = False
            If Len(CloudText8.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText8.Text = ""
            End If
            If current8 = "yes" Then
                shp_select.Top = 320
                shp_select.Left = left9 - 18
                shp_select_Left = left9 - 18
                current9 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current8 = "no"
            cloud8 = "no"
            ' Cloud 8 leaving requests the round-2 refill of clouds 1–8. The refill is carried out
            ' at the end of this same tick, after positions have been lowered.
            which_round = 2
        End If

        If left9 <= 32 Then
            imgcloud9.Visible = False
            Me.CloudText9.Visible = False
            If Len(CloudText9.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText9.Text = ""
            End If
            If current9 = "yes" Then
                shp_select.Top = 227
                shp_select.Left = left10 - 18
                shp_select_Left = left10 - 18
                current10 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current9 = "no"
            cloud9 = "no"
        End If

        If left10 <= 32 Then
            imgcloud10.Visible = False
            Me.CloudText10.Visible = False
            If Len(CloudText10.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText10.Text = ""
            End If
            If current10 = "yes" Then
                shp_select.Top = 138
                shp_select.Left = left11 - 18
                shp_select_Left = left11 - 18
                current11 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current10 = "no"
            cloud10 = "no"
        End If

        If left11 <= 32 Then
            imgcloud11.Visible = False
            Me.CloudText11.Visible = False
            If Len(CloudText11.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText11.Text = ""
            End If
            If current11 = "yes" Then
                shp_select.Top = 37
                shp_select.Left = left12 - 18
                shp_select_Left = left12 - 18
                current12 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current11 = "no"
            cloud11 = "no"
        End If

        If left12 <= 32 Then
            imgcloud12.Visible = False
            Me.CloudText12.Visible = False
            If Len(CloudText12.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText12.Text = ""
            End If
            If current12 = "yes" Then
                shp_select.Top = 320
                shp_select.Left = left13 - 18
                shp_select_Left = left13 - 18
                current13 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current12 = "no"
            cloud12 = "no"
        End If

        If left13 <= 32 Then
            imgcloud13.Visible = False
            Me.CloudText13.Visible = False
            If Len(CloudText13.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText13.Text = ""
            End If
            If current13 = "yes" Then
                shp_select.Top = 227
                shp_select.Left = left14 - 18
                shp_select_Left = left14 - 18
                current14 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current13 = "no"
            cloud13 = "no"
        End If

        If left14 <= 32 Then
            imgcloud14.Visible = False
            Me.CloudText14.Visible = False
            If Len(CloudText14.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText14.Text = ""
            End If
            If current14 = "yes" Then
                shp_select.Top = 138
                shp_select.Left = left15 - 18
                shp_select_Left = left15 - 18
                current15 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current14 = "no"
            cloud14 = "no"
        End If

        If left15 <= 32 Then
            imgcloud15.Visible = False
            Me.CloudText15.Visible = False
            If Len(CloudText15.Text) > 0 Then
                missedno = missedno + 1
                Call missed()
                CloudText15.Text = ""
            End If
            ' Wraps the selection from cloud 15 to cloud 1, in the same ring order that next_cloud
            ' uses.
            If current15 = "yes" Then
                shp_select.Top = 320
                shp_select.Left = left1 - 18
                shp_select_Left = left1 - 18
                current1 = "yes"
                Me.which_char = 1
                WriteBox1.Text = ""
            End If
            current15 = "no"
            cloud15 = "no"
            ' Cloud 15 leaving normally requests the round-3 refill of clouds 9–15. If its word
            ' was finished, round_premit is 0 and the request is left to cloud 1's exit block.
            ' That block runs earlier in each tick, so the refill comes on the first tick on which
            ' left1 is 32 or less, possibly this one.
            If round_premit = 1 Then
                which_round = 3
            End If
        End If

        ' Visibility pass: a cloud is in play while its left is above 32 and at most 620. This
        ' pass never sets a flag back to "no"; only the exit blocks do that.
        If left1 <= 620 And left1 > 32 Then
            imgcloud1.Visible = True
            Me.CloudText1.Visible = True
            cloud1 = "yes"
        End If
        If left2 <= 620 And left2 > 32 Then
            imgcloud2.Visible = True
            Me.CloudText2.Visible = True
            cloud2 = "yes"
        End If
        If left3 <= 620 And left3 > 32 Then
            imgcloud3.Visible = True
            Me.CloudText3.Visible = True
            cloud3 = "yes"
        End If
        If left4 <= 620 And left4 > 32 Then
            imgcloud4.Visible = True
            Me.CloudText4.Visible = True
            cloud4 = "yes"
        End If
        If left5 <= 620 And left5 > 32 Then
            imgcloud5.Visible = True
            Me.CloudText5.Visible = True
            cloud5 = "yes"
        End If
        If left6 <= 620 And left6 > 32 Then
            imgcloud6.Visible = True
            Me.CloudText6.Visible = True
            cloud6 = "yes"
        End If
        If left7 <= 620 And left7 > 32 Then
            imgcloud7.Visible = True
            Me.CloudText7.Visible = True
            cloud7 = "yes"
        End If
        If left8 <= 620 And left8 > 32 Then
            imgcloud8.Visible = True
            Me.CloudText8.Visible = True
            cloud8 = "yes"
        End If
        If left9 <= 620 And left9 > 32 Then
            imgcloud9.Visible = True
            Me.CloudText9.Visible = True
            cloud9 = "yes"
        End If
        If left10 <= 620 And left10 > 32 Then
            imgcloud10.Visible = True
            Me.CloudText10.Visible = True
            cloud10 = "yes"
        End If
        If left11 <= 620 And left11 > 32 Then
            imgcloud11.Visible = True
            Me.CloudText11.Visible = True
            cloud11 = "yes"
        End If
        If left12 <= 620 And left12 > 32 Then
            imgcloud12.Visible = True
            Me.CloudText12.Visible = True
            cloud12 = "yes"
        End If
        If left13 <= 620 And left13 > 32 Then
            imgcloud13.Visible = True
            Me.CloudText13.Visible = True
            cloud13 = "yes"
        End If
        If left14 <= 620 And left14 > 32 Then
            imgcloud14.Visible = True
            Me.CloudText14.Visible = True
            cloud14 = "yes"
        End If
        If left15 <= 620 And left15 > 32 Then
            imgcloud15.Visible = True
            Me.CloudText15.Visible = True
            cloud15 = "yes"
        End If

        ' Places every picture and word box at their shared left and fixed tops. Hidden clouds are
        ' positioned too, at their far-right or parked values.
        imgcloud1.Left = left1
        imgcloud1.Top = top1
        CloudText1.Left = left1
        CloudText1.Top = ttop1
        imgcloud2.Left = left2
        imgcloud2.Top = top2
        CloudText2.Left = left2
        CloudText2.Top = ttop2
        imgcloud3.Left = left3
        imgcloud3.Top = top3
        CloudText3.Left = left3
        CloudText3.Top = ttop3
        imgcloud4.Left = left4
        imgcloud4.Top = top4
        CloudText4.Left = left4
        CloudText4.Top = ttop4
        imgcloud5.Left = left5
        imgcloud5.Top = top5
        CloudText5.Left = left5
        CloudText5.Top = ttop5


        imgcloud6.Left = left6
        imgcloud6.Top = top6
        CloudText6.Left = left6
        CloudText6.Top = ttop6
        imgcloud7.Left = left7
        imgcloud7.Top = top7
        CloudText7.Left = left7
        CloudText7.Top = ttop7
        imgcloud8.Left = left8
        imgcloud8.Top = top8
        CloudText8.Left = left8
        CloudText8.Top = ttop8
        imgcloud9.Left = left9
        imgcloud9.Top = top9
        CloudText9.Left = left9
        CloudText9.Top = ttop9
        imgcloud10.Left = left10
        imgcloud10.Top = top10
        CloudText10.Left = left10
        CloudText10.Top = ttop10
        imgcloud11.Left = left11
        imgcloud11.Top = top11
        CloudText11.Left = left11
        CloudText11.Top = ttop11
        imgcloud12.Left = left12
        imgcloud12.Top = top12
        CloudText12.Left = left12
        CloudText12.Top = ttop12
        imgcloud13.Left = left13
        imgcloud13.Top = top13
        CloudText13.Left = left13
        CloudText13.Top = ttop13
        imgcloud14.Left = left14
        imgcloud14.Top = top14
        CloudText14.Left = left14
        CloudText14.Top = ttop14
        imgcloud15.Left = left15
        imgcloud15.Top = top15
        CloudText15.Left = left15
        CloudText15.Top = ttop15

        ' Applies the selector copy, so a selector placed by next_cloud, previous_cloud or an exit
        ' block between ticks keeps moving with its cloud.
        shp_select.Left = shp_select_Left

        ' Each position falls by 10 only while it is above 0, so an exited cloud parks at a value
        ' from −9 to 0. From 30 it goes 20, 10, 0 and stops; from 29 it goes 19, 9, −1 and stops.
        If Me.left1 > 0 Then Me.left1 = Me.left1 - 10
        If Me.left2 > 0 Then Me.left2 = Me.left2 - 10
        If Me.left3 > 0 Then Me.left3 = Me.left3 - 10
        If Me.left4 > 0 Then Me.left4 = Me.left4 - 10
        If Me.left5 > 0 Then Me.left5 = Me.left5 - 10
        If Me.left6 > 0 Then Me.left6 = Me.left6 - 10
        If Me.left7 > 0 Then Me.left7 = Me.left7 - 10
        If Me.left8 > 0 Then Me.left8 = Me.left8 - 10
        If Me.left9 > 0 Then Me.left9 = Me.left9 - 10
        If Me.left10 > 0 Then Me.left10 = Me.left10 - 10
        If Me.left11 > 0 Then Me.left11 = Me.left11 - 10
        If Me.left12 > 0 Then Me.left12 = Me.left12 - 10
        If Me.left13 > 0 Then Me.left13 = Me.left13 - 10
        If Me.left14 > 0 Then Me.left14 = Me.left14 - 10
        If Me.left15 > 0 Then Me.left15 = Me.left15 - 10
        ' The selector copy falls at the same rate, so it keeps its 18-pixel offset from the cloud
        ' it was placed beside.
        If Me.shp_select_Left > 0 Then Me.shp_select_Left = Me.shp_select_Left - 10


        ' Round-2 refill, requested when cloud 8 exits. It gives clouds 1–8 new words and
        ' positions after cloud 15, using left15 after this tick's decrement. Example: an untyped
        ' cloud 8 exits on tick 135, when left15 has just dropped to 768. Cloud 1 then moves to
        ' 2368 and cloud 8 to 768 + 8 × 1600 = 13568. Moving left8 far right is also what stops
        ' cloud 8's exit block from repeating on the next tick.
        If which_round = 2 Then
            ' changetext picks one of two lists and is flipped, so successive round-2 refills
            ' alternate between them. Load's starting value of 1 sends the first refill to the
            ' second list.
            If changetext = 0 Then
                CloudText1.Text = "ykjknrk"
                CloudText2.Text = ""
                CloudText3.Text = ":ikfxy"
                CloudText4.Text = ""
                CloudText5.Text = "jktfxy"
                CloudText6.Text = "uQhlktkslsQ"
                CloudText7.Text = ""
                CloudText8.Text = "la/;kfpc"
                changetext = 1
            Else
                CloudText1.Text = "twghpkoyk"
                CloudText2.Text = "lksuwokfy;k"
                CloudText3.Text = "esgjtsfl;k"
                CloudText4.Text = ""
                CloudText5.Text = "ikesykflag"
                CloudText6.Text = "jfprkdqekj"
                CloudText7.Text = ""
                CloudText8.Text = "u;kjkfetkZ"
                changetext = 0
            End If

            ' Refilled clouds are 1600 apart, which is 160 ticks at 10 per tick, much wider than
            ' the 107 spacing used at load.
            left1 = left15 + 1600
            left2 = left15 + 1600 + 1600
            left3 = left15 + 1600 + 1600 + 1600
            left4 = left15 + 1600 + 1600 + 1600 + 1600
            left5 = left15 + 1600 + 1600 + 1600 + 1600 + 1600
            left6 = left15 + 1600 + 1600 + 1600 + 1600 + 1600 + 1600
            left7 = left15 + 1600 + 1600 + 1600 + 1600 + 1600 + 1600 + 1600
            left8 = left15 + 1600 + 1600 + 1600 + 1600 + 1600 + 1600 + 1600 + 1600

            ' Resetting to 1 limits the refill to this tick, and text_align_color recenters the
            ' new words. Visibility and flags are left as they are. Each refilled cloud becomes
            ' visible and in play again through the visibility pass once its left comes down to
            ' 620.
            which_round = 1
            text_align_color()
        End If
        ' Round-3 refill, requested by cloud 15's or cloud 1's exit block. Clouds 9–15 get new
        ' words and positions after cloud 8. Example: if left8 is 5000 after this tick's
        ' decrement, cloud 9 moves to 6600 and cloud 15 to 5000 + 7 × 1600 = 16200. Moving left15
        ' far right stops cloud 15's exit block from repeating.
        If which_round = 3 Then
            ' Unlike round 2, this branch keeps changetext as it finds it. Clouds 9–15 take the
            ' first list when the last round-2 refill used its first list, which set changetext to
            ' 1, and the second list otherwise. A round-3 refill that follows the first round-2
            ' refill therefore uses the second list as well.
            If changetext = 1 Then

                CloudText9.Text = "euizhrcjkj"
                CloudText10.Text = ""
                CloudText11.Text = "ohukjtukuh"
                CloudText12.Text = "e/kqlisz"
                CloudText13.Text = ""
                CloudText14.Text = "Lo#ilEir"
                CloudText15.Text = "lqtSulcyksd"
                changetext = 1
            Else
                CloudText9.Text = ""
                CloudText10.Text = "feuk{khdqiZn"
                CloudText11.Text = "uSukcylkoj"
                CloudText12.Text = "lksuwokfy;k"
                CloudText13.Text = ""
                CloudText14.Text = "la/;kfpc"
                CloudText15.Text = "ykjknrk"
                changetext = 0
            End If

            ' Positions are measured from cloud 8, the last cloud of the first half, so the two
            ' halves stay in sequence along the track.
            left9 = left8 + 1600
            left10 = left8 + 1600 + 1600
            left11 = left8 + 1600 + 1600 + 1600
            left12 = left8 + 1600 + 1600 + 1600 + 1600
            left13 = left8 + 1600 + 1600 + 1600 + 1600 + 1600
            left14 = left8 + 1600 + 1600 + 1600 + 1600 + 1600 + 1600
            left15 = left8 + 1600 + 1600 + 1600 + 1600 + 1600 + 1600 + 1600

            which_round = 1
            text_align_color()
        End If

    End Sub

    ''' <summary>
    ''' Handles selection keys on WriteBox1. Space, Enter, Tab, Up and Right (key codes 32, 13, 9,
    ''' 38, 39) move forward through next_cloud. Backspace, Left and Down (8, 37, 40) move back
    ''' through previous_cloud. Either way the typed box is emptied and matching restarts at the
    ''' first letter of the word. Exceptions raised inside are caught and discarded.
    ''' </summary>
    Private Sub WriteBox1_KeyDownEvent(ByVal sender As Object, ByVal e As AxRichTextLib.DRichTextEvents_KeyDownEvent) Handles WriteBox1.KeyDownEvent
        Try
            ' Windows raises KeyDown before KeyPress for a character key. After Space moves the
            ' selection, the KeyPress for the same key is tested against the first letter of the
            ' newly selected word.
            If e.keyCode = 32 Or e.keyCode = 13 Or e.keyCode = 9 Or e.keyCode = 38 Or e.keyCode = 39 Then
                ' Any partial match is dropped before the selection moves. The next letter is
                ' tested against the first letter of whichever cloud is then selected.
                Me.which_char = 1
                WriteBox1.Text = ""

                ' This guard keeps next_cloud's recursion finite. With no cloud in play, its
                ' fallback branches would keep passing the mark round the ring.
                If cloud1 = "yes" Or cloud2 = "yes" Or cloud3 = "yes" Or cloud4 = "yes" Or cloud5 = "yes" Or cloud6 = "yes" Or cloud7 = "yes" Or cloud8 = "yes" Or cloud9 = "yes" Or cloud10 = "yes" Or cloud11 = "yes" Or cloud12 = "yes" Or cloud13 = "yes" Or cloud14 = "yes" Or cloud15 = "yes" Then
                    Call next_cloud()
                End If

            ElseIf e.keyCode = 8 Or e.keyCode = 37 Or e.keyCode = 40 Then
                Me.which_char = 1
                WriteBox1.Text = ""

                ' Same guard, for the same reason, around previous_cloud's recursion.
                If cloud1 = "yes" Or cloud2 = "yes" Or cloud3 = "yes" Or cloud4 = "yes" Or cloud5 = "yes" Or cloud6 = "yes" Or cloud7 = "yes" Or cloud8 = "yes" Or cloud9 = "yes" Or cloud10 = "yes" Or cloud11 = "yes" Or cloud12 = "yes" Or cloud13 = "yes" Or cloud14 = "yes" Or cloud15 = "yes" Then
                    Call previous_cloud()
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Matches each typed character against the selected cloud's word. Each cloud has its own
    ''' block, and a block acts only when that cloud is both in play and selected; the blocks run
    ''' one after another rather than as alternatives. A match colors the typed prefix, and a
    ''' mismatch changes nothing, so the player retries the same letter without penalty. Completing
    ''' a word empties it, adds that cloud's points to LblScore and sets its left to 20, so the next
    ''' tick removes it without counting a miss.
    ''' </summary>
    Private Sub WriteBox1_KeyPressEvent(ByVal sender As Object, ByVal e As AxRichTextLib.DRichTextEvents_KeyPressEvent) Handles WriteBox1.KeyPressEvent
        ' Escape (27) leaves the game through the Cancel button. The form is closed then, so
        ' nothing below may read its word boxes.
        If e.keyAscii = 27 Then
            BtnCancel.PerformClick()
            Exit Sub
        End If

        If cloud1 = "yes" And current1 = "yes" Then
            ' Left and then Right pick out the single letter at position which_char. Example: for
            ' a five-letter word with which_char 3, Left gives the first three letters and
            ' Right(…, 1) gives the third.
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText1.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            ' The length is zero only when the word is empty, as for a blank cloud or a word
            ' finished but not yet removed by the tick; keys are ignored then.
            If Len(Me.LblWriteText.Text) > 0 Then
                ' keyAscii is compared with the character code of the expected letter, so the
                ' match is exact, including case.
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text.Trim) Then
                    ' Colors the first which_char letters, the part typed so far. Each further
                    ' match widens the colored part by one.
                    CloudText1.SelStart = 0 'Set the start point of selection
                    Me.CloudText1.SelLength = Me.which_char
                    CloudText1.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    ' which_char equals the word length only when the last letter has just
                    ' matched. Example: a four-letter word completes on its fourth match.
                    If Me.which_char = Len(CloudText1.Text) Then
                        ' 20 is below the tick's exit threshold of 32, so the cloud leaves on the
                        ' next tick. Because the text is emptied below, that exit counts no miss
                        ' and passes the selection on.
                        Me.left1 = 20
                        ' 0, so that the increment below matches the next word from its first letter.
                        Me.which_char = 0
                        Me.CloudText1.Text = ""
                        ' Val reads the number already shown, giving 0 for an empty label, and the
                        ' sum is written back as text. Cloud 1 is worth 10, and each later cloud
                        ' pays the same or more, up to 50 for cloud 15.
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 10
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        ' The blocks for clouds 2 to 15 repeat cloud 1's steps with their own word box, position
        ' field and points. They compare the expected letter without trimming it.
        If cloud2 = "yes" And current2 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText2.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText2.SelStart = 0 'Set the start point of selection
                    Me.CloudText2.SelLength = which_char
                    CloudText2.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText2.Text) Then
                        Me.left2 = 20
                        Me.which_char = 0
                        Me.CloudText2.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 15
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud3 = "yes" And current3 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText3.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText3.SelStart = 0 'Set the start point of selection
                    Me.CloudText3.SelLength = which_char
                    CloudText3.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText3.Text) Then
                        Me.left3 = 20
                        Me.which_char = 0
                        Me.CloudText3.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 17
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud4 = "yes" And current4 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText4.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText4.SelStart = 0 'Set the start point of selection
                    Me.CloudText4.SelLength = which_char
                    CloudText4.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText4.Text) Then
                        Me.left4 = 20
                        Me.which_char = 0
                        Me.CloudText4.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 20
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud5 = "yes" And current5 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText5.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText5.SelStart = 0 'Set the start point of selection
                    Me.CloudText5.SelLength = which_char
                    CloudText5.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText5.Text) Then
                        Me.left5 = 20
                        Me.which_char = 0
                        Me.CloudText5.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 20
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud6 = "yes" And current6 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText6.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText6.SelStart = 0 'Set the start point of selection
                    Me.CloudText6.SelLength = which_char
                    CloudText6.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText6.Text) Then
                        Me.left6 = 20
                        Me.which_char = 0
                        Me.CloudText6.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 20
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud7 = "yes" And current7 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText7.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText7.SelStart = 0 'Set the start point of selection
                    Me.CloudText7.SelLength = which_char
                    CloudText7.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText7.Text) Then
                        Me.left7 = 20
                        Me.which_char = 0
                        Me.CloudText7.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 25
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud8 = "yes" And current8 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText8.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText8.SelStart = 0 'Set the start point of selection
                    Me.CloudText8.SelLength = which_char
                    CloudText8.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText8.Text) Then
                        Me.left8 = 20
                        Me.which_char = 0
                        Me.CloudText8.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 25
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud9 = "yes" And current9 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText9.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText9.SelStart = 0 'Set the start point of selection
                    Me.CloudText9.SelLength = which_char
                    CloudText9.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText9.Text) Then
                        Me.left9 = 20
                        Me.which_char = 0
                        Me.CloudText9.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 32
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud10 = "yes" And current10 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText10.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText10.SelStart = 0 'Set the start point of selection
                    Me.CloudText10.SelLength = which_char
                    CloudText10.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText10.Text) Then
                        Me.left10 = 20
                        Me.which_char = 0
                        Me.CloudText10.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 32
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud11 = "yes" And current11 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText11.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText11.SelStart = 0 'Set the start point of selection
                    Me.CloudText11.SelLength = which_char
                    CloudText11.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText11.Text) Then
                        Me.left11 = 20
                        Me.which_char = 0
                        Me.CloudText11.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 35
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud12 = "yes" And current12 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText12.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText12.SelStart = 0 'Set the start point of selection
                    Me.CloudText12.SelLength = which_char
                    CloudText12.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText12.Text) Then
                        Me.left12 = 20
                        Me.which_char = 0
                        Me.CloudText12.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 36
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud13 = "yes" And current13 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText13.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText13.SelStart = 0 'Set the start point of selection
                    Me.CloudText13.SelLength = which_char
                    CloudText13.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText13.Text) Then
                        Me.left13 = 20
                        Me.which_char = 0
                        Me.CloudText13.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 40
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud14 = "yes" And current14 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText14.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText14.SelStart = 0 'Set the start point of selection
                    Me.CloudText14.SelLength = which_char
                    CloudText14.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText14.Text) Then
                        Me.left14 = 20
                        Me.which_char = 0
                        Me.CloudText14.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 40
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

        If cloud15 = "yes" And current15 = "yes" Then
            Me.LblWriteText.Text = Microsoft.VisualBasic.Left(CloudText15.Text, which_char)
            LblWriteText.Text = Microsoft.VisualBasic.Right(Me.LblWriteText.Text, 1)
            If Len(Me.LblWriteText.Text) > 0 Then
                If e.keyAscii = Microsoft.VisualBasic.Asc(Me.LblWriteText.Text) Then
                    CloudText15.SelStart = 0 'Set the start point of selection
                    Me.CloudText15.SelLength = which_char
                    CloudText15.SelColor = RGB(0, 0, 255) 'Set the color of selection as blue

                    If Me.which_char = Len(CloudText15.Text) Then
                        Me.left15 = 20
                        Me.which_char = 0
                        Me.CloudText15.Text = ""
                        Me.LblScore.Text = Val(Me.LblScore.Text) + 50
                        ' Finishing cloud 15 sets round_premit to 0. This moves the round-3 refill
                        ' request from cloud 15's exit to cloud 1's exit block in Timer1_Tick.
                        Me.round_premit = 0
                        Me.CloudText15.Text = ""
                    End If
                    Me.which_char = Me.which_char + 1
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same return to MenuForm as BtnClose. missed() gives this button focus when the game ends, so
    ''' pressing Enter or Space then leaves the game.
    ''' </summary>
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    Private Sub LblScore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblScore.Click

    End Sub
End Class
