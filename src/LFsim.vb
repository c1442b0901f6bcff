Public Class LFsim

    '*******************************************************************************
    '** THIS PROGRAM GENERATES A LENGTH-STRUCTURED MODEL OF A STOCK BASED ON
    '** INFORMATION ABOUT THE POPULATION AGE STRUCTURE AND GROWTH. THE PROGRAM
    '** SIMULATES A STOCK AS A SERIES OF EQUAL-SIZED AGE CLASSES OR COHORTS.
    '** FOLLOW THE BUTTON COMMANDS FROM LEFT TO RIGHT TO SIMULATE A STOCK 
    '** STRUCTURE. 
    '**
    '******************************************************************************
    '*** GENERALIZED FISHBASE PROGRAM GIVES DOUBLE PRECISION PARAMETERS
    '******************************************************************************
    Dim lf(200) As Integer
    Dim yr(100, 3, 30) As Single
    Dim fish(1000000, 2) As Single
    Dim maxl As Single
    ''' <summary>
    ''' Fixed at 14 to match the m1 to m14 and f1 to f14 controls. The disabled cohort input is not
    ''' read.
    ''' </summary>
    Dim ageclasses As Integer = 14
    Dim smoothtag As Integer
    Dim mortality As Single
    Dim selectivity As Single
    Dim kmean As Single
    Dim kfact As Single
    Dim lmean As Single
    Dim lfact As Single
    Dim samplemonth As Single
    Dim phase As Single
    Dim popsize As Integer
    Dim total As Integer
    ''' <summary>
    ''' Column 1 holds natural and column 2 fishing mortality per age, and column 0 holds their sum.
    ''' Row 0 is never used.
    ''' </summary>
    Dim M(ageclasses, 2) As Single

    Private Sub bigpop(ByVal fish(), ByVal yr())
        Dim i, j As Integer

        For i = 1 To 100
            For j = 1 To 1000000
            Next j
        Next i
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' *** This button sets up the variables in the program and calls
        ' *** All of the other functions.
        ' *** All of the parameters in the population are set here by the user 
        ' *** Inputs in lower left of the applet 

        Dim MouseCursor As Cursor = Cursor
        Cursor = Cursors.WaitCursor

        ' *** these numbers set the natural mortality at each age. 
        M(1, 1) = m1.Value
        M(2, 1) = m2.Value
        M(3, 1) = m3.Value
        M(4, 1) = m4.Value
        M(5, 1) = m5.Value
        M(6, 1) = m6.Value
        M(7, 1) = m7.Value
        M(8, 1) = m8.Value
        M(9, 1) = m9.Value
        M(10, 1) = m10.Value
        M(11, 1) = m11.Value
        M(12, 1) = m12.Value
        M(13, 1) = m13.Value
        M(14, 1) = m14.Value

        ' *** these numbers set the probability of being caught at each age. 
        ' *** This variable is used in the function generate_population. 

        M(1, 2) = f1.Value
        M(2, 2) = f2.Value
        M(3, 2) = f3.Value
        M(4, 2) = f4.Value
        M(5, 2) = f5.Value
        M(6, 2) = f6.Value
        M(7, 2) = f7.Value
        M(8, 2) = f8.Value
        M(9, 2) = f9.Value
        M(10, 2) = f10.Value
        M(11, 2) = f11.Value
        M(12, 2) = f12.Value
        M(13, 2) = f13.Value
        M(14, 2) = f14.Value

        Dim i As Integer
        For i = 1 To ageclasses
            M(i, 0) = M(i, 1) + M(i, 2)  ' Natural plus fishing mortality at age
        Next i

        selectivity = selectivity_input.Value    ' parameters defining probability of being selected
        kmean = kmeaninput.Value        ' growth parameters of individuals
        kfact = kfactinput.Value
        lmean = lmeaninput.Value
        lfact = lfactinput.Value
        samplemonth = 12 - samplemonthinput.Value    ' number of months in sampling interval
        '********************************************************************************
        maxl = Int(lmean + lfact * 5)            ' sets new max length for population being made

        '************ALLOW USER INPUT OF POPSIZE*****
        popsize = popsizeinput.Value
        ' maxl is Int(lmean + 5 × lfact), so 90 and 5 give 115. ReDim without Preserve gives a
        ' zeroed array, so counts from an earlier run do not carry over.
        ReDim lf(maxl)                           ' initializes length frequency array

        ' ***** INPUT PARAMETERS END  ******************************************

        ' ***** Generating Age Structure of Population **************************

        i = 1
        ' samplemonth is 12 minus the months input (1 to 12), so phase runs from 0 to 11/12; 3
        ' months gives 0.75. Since a starts at 1, a - phase stays above zero.
        phase = samplemonth / 12
        ' Clearing smoothtag makes histo take the x extent from the new data. It then keeps that
        ' extent, so bars keep their width after smoothing.
        smoothtag = 0
        ' *** generates the growth parameters of the individual fish 

        generate_growth(fish, kfact, kmean, lfact, lmean, popsize)        ' *** generates a population with those parameters

        generate_population(ageclasses, popsize, fish, lf, phase, maxl, selectivity, mortality, total)

        histo(lf, maxl)                     ' Draws the histogram of length frequency

        drawlogo()

        Cursor = MouseCursor
        ' Smoothing is offered only after a run, since it needs lf sized to maxl.
        If (Button2.Enabled = False) Then
            Button2.Enabled = True
        End If
    End Sub
    Private Sub drawlogo()
        ' Draw the Logo On the side of the picture box
        Dim drawFormat As New StringFormat
        Using g As Graphics = PictureBox2.CreateGraphics()
            Using logoFont As New Font("Garamond", 20)
                Using logoBrush As New SolidBrush(Color.SlateGray)
                    ' After the 90-degree turn, (135, -30) maps to 30 pixels across and 135 down,
                    ' so the text runs down the narrow box.
                    g.RotateTransform(90)
                    g.DrawString("Example Marine Agency 2010", logoFont, logoBrush, 135, -30, drawFormat)
                End Using
            End Using
        End Using
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        smoothit(lf, maxl)
        histo(lf, maxl)

    End Sub

    Private Sub smoothit(ByVal lf, ByVal maxl)

        Dim smooth(maxl), i, j, k, nmax As Integer
        Dim fwindow As Integer = 2
        Dim raw = lf.Clone()
        nmax = maxl

        ' The window holds five classes centred on j. j starts at 3 and stops at nmax - 2, so the
        ' two classes at each end keep their raw counts and k is always 5.
        For j = 1 + fwindow To nmax - fwindow
            k = 0
            For i = j - fwindow To j + fwindow
                If i > 0 And i <= nmax Then
                    smooth(j) = smooth(j) + raw(i)
                    k = k + 1
                End If
            Next i

            ' Rounds half up: a window sum of 12 gives 2.4 + 0.5, stored as 2.
            lf(j) = Int((smooth(j) / k) + 0.5)

        Next j
    End Sub

    ''' <summary>
    ''' fish and lf are arrays, so writes made here and in generate_population reach the form's
    ''' arrays even though they are passed ByVal.
    ''' </summary>
    Private Sub generate_growth(ByVal fish, ByVal kfact, ByVal kmean, ByVal lfact, ByVal lmean, ByVal popsize)

        ' ******* THIS FUNCTION GENERATES THE K AND LMAX PARAMETERS 
        ' ******* FOR EACH INDIVIDUAL IN THE POPULATION
        Dim i As Integer

        For i = 1 To popsize
            ' generate the individual K and lmax
            fish(i, 1) = (kmean - kfact * (Math.Sqrt(-Math.Log(Rnd())))) + kfact / 2
            fish(i, 2) = (lmean - lfact * (Math.Sqrt(-Math.Log(Rnd())))) + lfact / 2
        Next i

    End Sub
    Private Sub generate_population(ByVal ageclasses, ByVal popsize, ByVal fish, ByVal lf, ByVal phase, ByVal maxl, ByVal selectivity, ByVal mortality, ByVal total)
        '**********************************************************************
        '******** THIS FUNCTION GENERATES THE LENGTH FREQUENCY DISTRIBUTIONS
        '******** GIVEN THE INDIVIDUAL GROWTH PARAMETERS GENERATED BY LAST 
        '******** FUNCTION AND THE SELECTIVITY. 
        '**********************************************************************

        Dim fish_length As Integer
        Dim prob_surv As Single = 1.0
        Dim prob_not_caught, prob_not_caught_change As Single
        Dim fishk, fishlmax As Single
        Dim a, i As Integer
        '***** This function calculates length from age knowing K and Lmax
        '***** Length = Lmax * (1 - exp(-K * (age-phase)))

        For a = 1 To ageclasses
            ' Survival is cumulative and is applied before age a is counted, so even age 1 already
            ' carries its own losses. With combined mortality 0.2 at age 1 and 0.3 at age 2, the
            ' chance is 0.8, then 0.8 × 0.7 = 0.56.
            prob_surv = prob_surv * (1 - M(a, 0))
            ' This is exp(-selectivity × (ageclasses - a)). The oldest class is always 1, and a
            ' selectivity of 0 makes every age 1. With selectivity 0.1 and a = 4 it is exp(-1.0),
            ' about 0.37.
            prob_not_caught = 1 / (Math.Exp(selectivity * (ageclasses - a)))
            For i = 1 To popsize
                fishk = fish(i, 1)
                fishlmax = fish(i, 2)
                ' Von Bertalanffy length rounded to the nearest whole length class. With Lmax 90,
                ' K 0.4, a = 1 and phase 0, 90 × (1 - e^-0.4) is about 29.7, which lands in class
                ' 30.
                fish_length = Int(fishlmax * (1 - (Math.Exp(-fishk * (a - phase)))) + 0.5)

                ' Keeps the index inside lf, whose top index is maxl. Lengths of maxl or more, and
                ' of zero or less, are dropped uncounted.
                If (fish_length < maxl) And (fish_length > 0) Then
                    If Rnd() < prob_surv Then
                        If Rnd() < prob_not_caught Then
                            lf(fish_length) = lf(fish_length) + 1
                            total = total + 1
                        End If
                    End If
                End If
            Next i
        Next a
    End Sub
    Private Sub histo(ByVal lf, ByVal nclasses)

        Dim index, fish_count, highest_count, last_class As Integer
        Dim xfact, yfact, yscale, value, box_left As Single
        Dim bar_width As Single
        Dim font_size As Integer
        Dim screenWidth, screenHeight As Single

        screenWidth = PictureBox1.Width
        screenHeight = PictureBox1.Height

        xfact = screenWidth / 20
        yfact = screenHeight / 10

        fish_count = 0
        highest_count = 0
        last_class = 0

        For index = 1 To nclasses
            fish_count = fish_count + lf(index)
            If (lf(index) > highest_count) Then
                highest_count = lf(index)
            End If
            If lf(index) > 0 Then
                last_class = index
            End If
        Next index

        ' The first draw after a run stores the last non-empty class here, and later draws reuse
        ' it as the x extent.
        If (smoothtag > 0) Then
            last_class = smoothtag
        Else
            smoothtag = last_class
        End If

        ' Leaves 10% headroom. With the 417-pixel box, xfact is 20.85, and a last class of 100
        ' gives bars about 3.6 pixels wide.
        bar_width = (screenWidth - xfact) / (last_class * 1.1)

        yscale = (screenHeight - yfact) / (highest_count * 1.1)

        'ZERO OUT SCREEN
        Using blackBrush As New System.Drawing.SolidBrush(Color.Black)
            Using whiteBrush As New System.Drawing.SolidBrush(Color.White)
                Using myPen As New System.Drawing.Pen(Color.Black)
                    Using gr As Graphics = PictureBox1.CreateGraphics()
                        Using myFont As Font = New System.Drawing.Font("Arial", 10)
                            ' Create solid brush.
                            Using myBrush = New SolidBrush(Color.Blue)

                                ' Fill rectangle to screen.
                                gr.FillRectangle(whiteBrush, New Rectangle(0, 0, screenWidth, screenHeight))
                                gr.DrawRectangle(myPen, New Rectangle(0, 0, screenWidth - 1, screenHeight - 1))

                                For index = 1 To last_class
                                    If (lf(index) > 0) Then
                                        box_left = index * bar_width - bar_width + xfact 'LEFT CORNER OF BOX
                                        value = lf(index) * yscale ' HEIGHT OF BOX
                                        gr.FillRectangle(myBrush, New Rectangle(box_left, screenHeight - value - yfact, bar_width, value))
                                    End If
                                Next index
                            End Using

                        End Using
                    End Using
                End Using
            End Using
        End Using
        Dim myStringFormat As New StringFormat
        Using smallBlackBrush As New System.Drawing.SolidBrush(Color.Black)
            Using myPen2 As New System.Drawing.Pen(Color.Black)
                Using gr As Graphics = PictureBox1.CreateGraphics()

                    Using myFont2 As New System.Drawing.Font("Arial", 6)
                        gr.DrawLine(myPen2, xfact, screenHeight - yfact, bar_width * last_class, screenHeight - yfact)
                        gr.DrawLine(myPen2, xfact, screenHeight - yfact, xfact, yfact)
                        gr.DrawString("Population size=" & CStr(fish_count), myFont2, smallBlackBrush, xfact + 5, yfact / 2.5)
                        For index = 5 To last_class - 1 Step 5
                            box_left = index * bar_width - bar_width + xfact 'LEFT CORNER OF BOX
                            If index / 5 = Int(index / 5) Then
                                font_size = 10
                            Else
                                font_size = 4
                            End If
                            gr.DrawLine(myPen2, box_left, screenHeight - yfact, box_left, screenHeight - (yfact + font_size))
                            gr.DrawString(CStr(index), myFont2, smallBlackBrush, box_left - bar_width, screenHeight - yfact)
                        Next index
                    End Using
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Also handles Activated, because drawing done through CreateGraphics is not kept when the
    ''' form repaints. The maxl check skips the histogram before the first run.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, Me.Activated
        If (maxl > 0) Then
            histo(lf, maxl)
        End If
        drawlogo()
    End Sub
    ''' <summary>
    ''' Unchecks every menu item in the drop-down, then checks the chosen one, so the presets act as
    ''' a single choice.
    ''' </summary>
    Private Sub exclusiveCheck(ByVal parent As ToolStripDropDownButton, ByVal menuItem As ToolStripMenuItem)
        For Each sibling As ToolStripItem In parent.DropDownItems
            If Not sibling.GetType() Is GetType(ToolStripMenuItem) Then
                Continue For
            End If
            DirectCast(sibling, ToolStripMenuItem).Checked = False
        Next
        menuItem.Checked = True
    End Sub

    Private Sub presetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YellowfinToolStripMenuItem.Click, SkipjackToolStripMenuItem.Click, BigeyeToolStripMenuItem.Click, AlbacoreToolStripMenuItem.Click
        Dim menuItem = DirectCast(sender, ToolStripMenuItem)
        exclusiveCheck(parameterpresetmenu, menuItem)
        ' Presets are matched on the menu text, so renaming an item means changing its Case here
        ' too.
        Select Case menuItem.Text
            Case "Skipjack"
                selectivity_input.Value = 0
                kmeaninput.Value = 1.3
                kfactinput.Value = 0.065
                lmeaninput.Value = 65.1
                lfactinput.Value = 0.58
                popsizeinput.Value = 1000
            Case "Yellowfin"
                selectivity_input.Value = 0
                kmeaninput.Value = 0.25
                kfactinput.Value = 0.031
                lmeaninput.Value = 166.4
                lfactinput.Value = 13.5
                popsizeinput.Value = 500
            Case "Bigeye"
                selectivity_input.Value = 0
                kmeaninput.Value = 0.251
                kfactinput.Value = 0.028
                lmeaninput.Value = 181.7
                lfactinput.Value = 6.88
                popsizeinput.Value = 500
            Case "Albacore"
                selectivity_input.Value = 0
                kmeaninput.Value = 0.2
                kfactinput.Value = 0.05
                lmeaninput.Value = 100
                lfactinput.Value = 10
                popsizeinput.Value = 500
        End Select
    End Sub
End Class
