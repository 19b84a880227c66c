' Sets up the two-frequency tab from the model code, and locks the address text boxes of channels
' 1 to 5. ReconfigurateTwoFrequencyGeneral1and2TabPage reads two characters of ModelName.Text: the
' second picks VHF or UHF and the twelfth picks a band letter. It then writes the band label, both
' channels' band and default frequency, and the low and high band edges into the form's controls.
' The five ChN...LightGray methods each lock the fifteen address boxes of one channel: gray
' background, default cursor and read-only. The methods share no state but the form's controls and
' need no order among themselves; like any WinForms control access, they must run on the thread
' that owns the form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the band and default channel fields from ModelName.Text. Every branch that matches
    ''' writes the same seven controls, so after a match CH1Band, Ch2Band, both frequencies, both
    ''' band edges and Band all describe one band. When either character matches no branch, the
    ''' controls that branch would have set keep whatever they held before, possibly from an earlier
    ''' model.
    ''' </summary>
    Private Sub ReconfigurateTwoFrequencyGeneral1and2TabPage()

        Dim VHFOrUHFString As String
        Dim BandString As String

        ' Mid counts from 1, so this is the second character. If ModelName.Text is shorter than
        ' two characters, Mid returns an empty string, neither outer branch matches, and nothing
        ' on the tab changes.
        VHFOrUHFString = Mid(ModelName.Text, 2, 1)
        If VHFOrUHFString = "3" Then
            ' VHFOrUHF is written before the band letter is checked. A model code with a valid
            ' family digit but an unknown twelfth character therefore updates this label while the
            ' band fields still show the previous values.
            VHFOrUHF.Text = "3:VHF"
            ' The twelfth character is the band letter. A model code shorter than twelve
            ' characters yields an empty string here, which matches no band, so only VHFOrUHF
            ' changes.
            BandString = Mid(ModelName.Text, 12, 1)
            If BandString = "A" Then
                CH1Band.Text = VHFA143151
                ' In every branch of both families, channel 2's default is channel 1's value plus
                ' 0.1000. The two channels therefore start on distinct frequencies inside the same
                ' band, and any new band added here should keep that pairing.
                CH1Frequency.Text = "147.0000"
                Ch2Band.Text = VHFA143151
                Ch2Frequency.Text = "147.1000"
                ' Format with "000.0000" gives at least three integer digits and exactly four
                ' decimals, so the integer 143 becomes "143.0000". This matches the text form of
                ' the channel frequencies, and any code that compares these strings relies on that
                ' shape.
                LowEndFrequencyBand.Text = Format(143, "000.0000")
                HighEndFrequencyBand.Text = Format(151, "000.0000")
                ' The Band label is typed as a literal, separate from the edge values above it.
                ' Changing a band's limits means editing both the Format calls and this text.
                Band.Text = "A:143-151"
            ElseIf BandString = "B" Then
                CH1Band.Text = VHFB151159
                ' Worked example: a model code whose second character is "3" and twelfth is "B"
                ' ends here. It gives CH1 "155.0000", Ch2 "155.1000", edges "151.0000" and
                ' "159.0000", and Band "B:151-159".
                CH1Frequency.Text = "155.0000"
                Ch2Band.Text = VHFB151159
                Ch2Frequency.Text = "155.1000"
                LowEndFrequencyBand.Text = Format(151, "000.0000")
                HighEndFrequencyBand.Text = Format(159, "000.0000")
                Band.Text = "B:151-159"
            ElseIf BandString = "C" Then
                CH1Band.Text = VHFC159167
                CH1Frequency.Text = "163.0000"
                Ch2Band.Text = VHFC159167
                Ch2Frequency.Text = "163.1000"
                LowEndFrequencyBand.Text = Format(159, "000.0000")
                HighEndFrequencyBand.Text = Format(167, "000.0000")
                Band.Text = "C:159-167"
            ElseIf BandString = "D" Then
                CH1Band.Text = VHFD167175
                ' Channel 1's default is a literal per band and is not computed from the edges.
                ' For D it is 170 inside 167 to 175, so the default cannot be derived by averaging
                ' the limits.
                CH1Frequency.Text = "170.0000"
                Ch2Band.Text = VHFD167175
                Ch2Frequency.Text = "170.1000"
                LowEndFrequencyBand.Text = Format(167, "000.0000")
                HighEndFrequencyBand.Text = Format(175, "000.0000")
                Band.Text = "D:167-175"
            ElseIf BandString = "E" Then
                CH1Band.Text = VHFE138143
                CH1Frequency.Text = "140.0000"
                Ch2Band.Text = VHFE138143
                Ch2Frequency.Text = "140.1000"
                ' Unlike the other VHF bands, the low edge here is taken from VHFE138143Min, not
                ' from a literal. Changing that member changes what this field shows, and Format
                ' renders it with the same four-decimal pattern.
                LowEndFrequencyBand.Text = Format(VHFE138143Min, "000.0000")
                HighEndFrequencyBand.Text = Format(143, "000.0000")
                Band.Text = "E:135-143"
            End If
        ElseIf VHFOrUHFString = "4" Then
            VHFOrUHF.Text = "4:UHF"
            ' The band letter is read again in this branch because the UHF letters map to
            ' different ranges from the VHF ones with the same letter. "A" here means the 450 to
            ' 458 row, not VHF 143 to 151.
            BandString = Mid(ModelName.Text, 12, 1)
            If BandString = "A" Then
                CH1Band.Text = UHFA450458
                CH1Frequency.Text = "454.0000"
                Ch2Band.Text = UHFA450458
                Ch2Frequency.Text = "454.1000"
                ' The low edge of UHF band A comes from UHFA450458Min, not from a literal, so that
                ' member controls what appears here.
                LowEndFrequencyBand.Text = Format(UHFA450458Min, "000.0000")
                HighEndFrequencyBand.Text = Format(458, "000.0000")
                Band.Text = "A:450-458"
            ElseIf BandString = "B" Then
                CH1Band.Text = UHFB458464
                CH1Frequency.Text = "461.0000"
                Ch2Band.Text = UHFB458464
                Ch2Frequency.Text = "461.1000"
                LowEndFrequencyBand.Text = Format(458, "000.0000")
                HighEndFrequencyBand.Text = Format(464, "000.0000")
                Band.Text = "B:458-464"
            ElseIf BandString = "C" Then
                CH1Band.Text = UHFC464470
                CH1Frequency.Text = "467.0000"
                Ch2Band.Text = UHFC464470
                Ch2Frequency.Text = "467.1000"
                LowEndFrequencyBand.Text = Format(464, "000.0000")
                HighEndFrequencyBand.Text = Format(470, "000.0000")
                Band.Text = "C:464-470"
            ElseIf BandString = "D" Then
                CH1Band.Text = UHFD470476
                CH1Frequency.Text = "473.0000"
                Ch2Band.Text = UHFD470476
                Ch2Frequency.Text = "473.1000"
                LowEndFrequencyBand.Text = Format(470, "000.0000")
                HighEndFrequencyBand.Text = Format(476, "000.0000")
                Band.Text = "D:470-476"
            ElseIf BandString = "E" Then
                ' Worked example: second character "4" and twelfth "E" give CH1 "479.0000", Ch2
                ' "479.1000", edges "476.0000" and "482.0000", and Band "E:476-482".
                CH1Band.Text = UHFE476482
                CH1Frequency.Text = "479.0000"
                Ch2Band.Text = UHFE476482
                Ch2Frequency.Text = "479.1000"
                LowEndFrequencyBand.Text = Format(476, "000.0000")
                HighEndFrequencyBand.Text = Format(482, "000.0000")
                Band.Text = "E:476-482"
            ElseIf BandString = "F" Then
                CH1Band.Text = UHFF482488
                CH1Frequency.Text = "485.0000"
                Ch2Band.Text = UHFF482488
                Ch2Frequency.Text = "485.1000"
                LowEndFrequencyBand.Text = Format(482, "000.0000")
                HighEndFrequencyBand.Text = Format(488, "000.0000")
                Band.Text = "F:482-488"
            ElseIf BandString = "G" Then
                CH1Band.Text = UHFG488494
                CH1Frequency.Text = "491.0000"
                Ch2Band.Text = UHFG488494
                Ch2Frequency.Text = "491.1000"
                LowEndFrequencyBand.Text = Format(488, "000.0000")
                HighEndFrequencyBand.Text = Format(494, "000.0000")
                Band.Text = "G:488-494"
            ElseIf BandString = "H" Then
                CH1Band.Text = UHFH494500
                CH1Frequency.Text = "497.0000"
                Ch2Band.Text = UHFH494500
                Ch2Frequency.Text = "497.1000"
                LowEndFrequencyBand.Text = Format(494, "000.0000")
                HighEndFrequencyBand.Text = Format(500, "000.0000")
                Band.Text = "H:494-500"
            ElseIf BandString = "I" Then
                CH1Band.Text = UHFI500506
                CH1Frequency.Text = "503.0000"
                Ch2Band.Text = UHFI500506
                Ch2Frequency.Text = "503.1000"
                LowEndFrequencyBand.Text = Format(500, "000.0000")
                HighEndFrequencyBand.Text = Format(506, "000.0000")
                Band.Text = "I:500-506"
            ElseIf BandString = "J" Then
                CH1Band.Text = UHFJ506512
                CH1Frequency.Text = "509.0000"
                Ch2Band.Text = UHFJ506512
                Ch2Frequency.Text = "509.1000"
                LowEndFrequencyBand.Text = Format(506, "000.0000")
                HighEndFrequencyBand.Text = Format(512, "000.0000")
                Band.Text = "J:506-512"
            ElseIf BandString = "K" Then
                ' Letters K to M cover a range below A, and the N label overlaps A and B. Letter
                ' order is not frequency order, so the letter cannot be compared or sorted to find
                ' a range; each letter must be looked up by its own branch.
                CH1Band.Text = UHFK406414
                CH1Frequency.Text = "410.0000"
                Ch2Band.Text = UHFK406414
                Ch2Frequency.Text = "410.1000"
                ' As with UHF band A, the low edge of K is taken from a member, UHFK406414Min,
                ' while its high edge stays a literal.
                LowEndFrequencyBand.Text = Format(UHFK406414Min, "000.0000")
                HighEndFrequencyBand.Text = Format(414, "000.0000")
                Band.Text = "K:406-414"
            ElseIf BandString = "L" Then
                CH1Band.Text = UHFL414422
                CH1Frequency.Text = "418.0000"
                Ch2Band.Text = UHFL414422
                Ch2Frequency.Text = "418.1000"
                LowEndFrequencyBand.Text = Format(414, "000.0000")
                HighEndFrequencyBand.Text = Format(422, "000.0000")
                Band.Text = "L:414-422"
            ElseIf BandString = "M" Then
                CH1Band.Text = UHFM422430
                CH1Frequency.Text = "426.0000"
                Ch2Band.Text = UHFM422430
                Ch2Frequency.Text = "426.1000"
                LowEndFrequencyBand.Text = Format(422, "000.0000")
                HighEndFrequencyBand.Text = Format(430, "000.0000")
                Band.Text = "M:422-430"
            ElseIf BandString = "N" Then
                CH1Band.Text = UHFN453461
                CH1Frequency.Text = "457.0000"
                Ch2Band.Text = UHFN453461
                Ch2Frequency.Text = "457.1000"
                ' Band N is the only band whose low and high edges both come from members,
                ' UHFN453461Min and UHFN453461Max. Its shown edges therefore follow those members
                ' rather than the numbers in the Band label.
                LowEndFrequencyBand.Text = Format(UHFN453461Min, "000.0000")
                HighEndFrequencyBand.Text = Format(UHFN453461Max, "000.0000")
                Band.Text = "N:453-461"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Locks channel 1's fifteen address text boxes: LightGray background, default arrow cursor and
    ''' ReadOnly. The three groups of assignments are independent, so their order does not matter,
    ''' and calling the method twice leaves the same state. This method only locks; making the boxes
    ''' editable again means resetting the same three properties on each box.
    ''' </summary>
    Private Sub Ch1TextBoxBackColorLightGray()
        Ch1Address1TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address2TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address3TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address4TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address5TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address6TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address7TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address8TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address9TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address10TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address11TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address12TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address13TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address14TextBox.BackColor = System.Drawing.Color.LightGray
        Ch1Address15TextBox.BackColor = System.Drawing.Color.LightGray

        ' A TextBox shows the text I-beam over itself by default. Setting the arrow cursor makes
        ' the locked box look non-editable as well as behave that way.
        Ch1Address1TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address2TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address3TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address4TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address5TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address6TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address7TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address8TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address9TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address10TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address11TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address12TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address13TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address14TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch1Address15TextBox.Cursor = System.Windows.Forms.Cursors.Default

        ' ReadOnly blocks typing but still lets the user select and copy the text, and code can
        ' still assign Text. That keeps the address visible and copyable, unlike Enabled = False.
        Ch1Address1TextBox.ReadOnly = True
        Ch1Address2TextBox.ReadOnly = True
        Ch1Address3TextBox.ReadOnly = True
        Ch1Address4TextBox.ReadOnly = True
        Ch1Address5TextBox.ReadOnly = True
        Ch1Address6TextBox.ReadOnly = True
        Ch1Address7TextBox.ReadOnly = True
        Ch1Address8TextBox.ReadOnly = True
        Ch1Address9TextBox.ReadOnly = True
        Ch1Address10TextBox.ReadOnly = True
        Ch1Address11TextBox.ReadOnly = True
        Ch1Address12TextBox.ReadOnly = True
        Ch1Address13TextBox.ReadOnly = True
        Ch1Address14TextBox.ReadOnly = True
        Ch1Address15TextBox.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Applies the same three settings to channel 2's fifteen address boxes. Keep it in step with
    ''' the other channel methods so every locked channel looks and behaves alike.
    ''' </summary>
    Private Sub Ch2TextBoxbackColorLightGray()

        Ch2Address1TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address2TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address3TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address4TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address5TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address6TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address7TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address8TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address9TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address10TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address11TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address12TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address13TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address14TextBox.BackColor = System.Drawing.Color.LightGray
        Ch2Address15TextBox.BackColor = System.Drawing.Color.LightGray

        ' The arrow cursor matches the read-only state set just below, so the box shows no editing
        ' caret shape when hovered.
        Ch2Address1TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address2TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address3TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address4TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address5TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address6TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address7TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address8TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address9TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address10TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address11TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address12TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address13TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address14TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch2Address15TextBox.Cursor = System.Windows.Forms.Cursors.Default


        ' Because BackColor was set explicitly above, WinForms keeps the LightGray instead of the
        ' color it gives a read-only box by default. The gray therefore stays visible whichever
        ' order these lines run in.
        Ch2Address1TextBox.ReadOnly = True
        Ch2Address2TextBox.ReadOnly = True
        Ch2Address3TextBox.ReadOnly = True
        Ch2Address4TextBox.ReadOnly = True
        Ch2Address5TextBox.ReadOnly = True
        Ch2Address6TextBox.ReadOnly = True
        Ch2Address7TextBox.ReadOnly = True
        Ch2Address8TextBox.ReadOnly = True
        Ch2Address9TextBox.ReadOnly = True
        Ch2Address10TextBox.ReadOnly = True
        Ch2Address11TextBox.ReadOnly = True
        Ch2Address12TextBox.ReadOnly = True
        Ch2Address13TextBox.ReadOnly = True
        Ch2Address14TextBox.ReadOnly = True
        Ch2Address15TextBox.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Locks channel 3's fifteen address boxes with the same background, cursor and read-only
    ''' settings used for the other channels. Running it again changes nothing further.
    ''' </summary>
    Private Sub Ch3TextBoxBackColorLightGray()
        Ch3Address1TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address2TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address3TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address4TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address5TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address6TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address7TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address8TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address9TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address10TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address11TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address12TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address13TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address14TextBox.BackColor = System.Drawing.Color.LightGray
        Ch3Address15TextBox.BackColor = System.Drawing.Color.LightGray

        ' The default cursor pairs with the gray background and read-only flag, so channel 3's
        ' boxes give no hint that typing is possible.
        Ch3Address1TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address2TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address3TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address4TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address5TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address6TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address7TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address8TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address9TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address10TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address11TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address12TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address13TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address14TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch3Address15TextBox.Cursor = System.Windows.Forms.Cursors.Default

        ' Only user typing is blocked here. Code elsewhere can still write these boxes' Text, so
        ' they can go on showing values after being locked.
        Ch3Address1TextBox.ReadOnly = True
        Ch3Address2TextBox.ReadOnly = True
        Ch3Address3TextBox.ReadOnly = True
        Ch3Address4TextBox.ReadOnly = True
        Ch3Address5TextBox.ReadOnly = True
        Ch3Address6TextBox.ReadOnly = True
        Ch3Address7TextBox.ReadOnly = True
        Ch3Address8TextBox.ReadOnly = True
        Ch3Address9TextBox.ReadOnly = True
        Ch3Address10TextBox.ReadOnly = True
        Ch3Address11TextBox.ReadOnly = True
        Ch3Address12TextBox.ReadOnly = True
        Ch3Address13TextBox.ReadOnly = True
        Ch3Address14TextBox.ReadOnly = True
        Ch3Address15TextBox.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Locks channel 4's fifteen address boxes in the same three steps as the other channel
    ''' methods, setting the explicit gray first.
    ''' </summary>
    Private Sub Ch4TextBoxBackColorLightGray()

        ' make default lightgray
        Ch4Address1TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address2TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address3TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address4TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address5TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address6TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address7TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address8TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address9TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address10TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address11TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address12TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address13TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address14TextBox.BackColor = System.Drawing.Color.LightGray
        Ch4Address15TextBox.BackColor = System.Drawing.Color.LightGray

        ' The arrow cursor keeps channel 4's boxes consistent with the locked look given to the
        ' other channels.
        Ch4Address1TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address2TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address3TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address4TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address5TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address6TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address7TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address8TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address9TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address10TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address11TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address12TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address13TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address14TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch4Address15TextBox.Cursor = System.Windows.Forms.Cursors.Default


        ' With ReadOnly set, channel 4's addresses stay selectable and copyable but cannot be
        ' edited by the user.
        Ch4Address1TextBox.ReadOnly = True
        Ch4Address2TextBox.ReadOnly = True
        Ch4Address3TextBox.ReadOnly = True
        Ch4Address4TextBox.ReadOnly = True
        Ch4Address5TextBox.ReadOnly = True
        Ch4Address6TextBox.ReadOnly = True
        Ch4Address7TextBox.ReadOnly = True
        Ch4Address8TextBox.ReadOnly = True
        Ch4Address9TextBox.ReadOnly = True
        Ch4Address10TextBox.ReadOnly = True
        Ch4Address11TextBox.ReadOnly = True
        Ch4Address12TextBox.ReadOnly = True
        Ch4Address13TextBox.ReadOnly = True
        Ch4Address14TextBox.ReadOnly = True
        Ch4Address15TextBox.ReadOnly = True

    End Sub

    ''' <summary>
    ''' Locks channel 5's fifteen address boxes, the highest channel handled in this part of the
    ''' form. It uses the same gray, cursor and read-only settings, so all five channels share one
    ''' locked appearance.
    ''' </summary>
    Private Sub Ch5TextBoxBackColorLightGray()
        Ch5Address1TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address2TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address3TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address4TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address5TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address6TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address7TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address8TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address9TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address10TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address11TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address12TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address13TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address14TextBox.BackColor = System.Drawing.Color.LightGray
        Ch5Address15TextBox.BackColor = System.Drawing.Color.LightGray

        ' The default cursor on channel 5's boxes matches the other locked channels.
        Ch5Address1TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address2TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address3TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address4TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address5TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address6TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address7TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address8TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address9TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address10TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address11TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address12TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address13TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address14TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Ch5Address15TextBox.Cursor = System.Windows.Forms.Cursors.Default


        ' Channel 5's boxes become read-only to the user while staying writable from code, the
        ' same rule as channels 1 to 4.
        Ch5Address1TextBox.ReadOnly = True
        Ch5Address2TextBox.ReadOnly = True
        Ch5Address3TextBox.ReadOnly = True
        Ch5Address4TextBox.ReadOnly = True
        Ch5Address5TextBox.ReadOnly = True
        Ch5Address6TextBox.ReadOnly = True
        Ch5Address7TextBox.ReadOnly = True
        Ch5Address8TextBox.ReadOnly = True
        Ch5Address9TextBox.ReadOnly = True
        Ch5Address10TextBox.ReadOnly = True
        Ch5Address11TextBox.ReadOnly = True
        Ch5Address12TextBox.ReadOnly = True
        Ch5Address13TextBox.ReadOnly = True
        Ch5Address14TextBox.ReadOnly = True
        Ch5Address15TextBox.ReadOnly = True
    End Sub


End Class
