Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "START OF CHANNEL 2 ADDRESS FREQUENCY SEPARATION CHECK OK"

    ''' <summary>
    ''' Checks channel 2 addresses 1 to 15 against each other and turns every box involved in a
    ''' conflict red. Addresses 1 to 10 have a Tone1 and a Tone2 box. Addresses 11 to 15 have only a
    ''' Tone1 box. This method only ever sets BackColor to Red and
    ''' General2ToneFrequencySeparationError to True, or General2ToneFrequencyExceptionError when a
    ''' tone does not convert. Nothing here restores a colour or clears the
    ''' flag, so a red box or a True flag from an earlier run stays unless it is reset before the
    ''' call. No check ends the run early, so one call marks every conflict, not just the first.
    ''' With every box filled, the method makes 45 pair calls and 300 single-tone calls.
    ''' </summary>
    Public Sub WholeChannel2ToneFrequencySeparationCheckOk()
        ' One Catch guards this Try, and it takes only InvalidCastException. An
        ' InvalidCastException raised anywhere inside, by CSng or by one of the helpers, jumps
        ' straight to that Catch and skips every later check. Any other exception type raised
        ' outside the two inner Try blocks for address 1 is not caught here. It leaves the method
        ' to its caller, with the flags and colours set so far left as they are.
        Try
        '1------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address1Tone2MaskedTextBox.Text, Ch2Address2Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text) = False Then
            ' The helper judges the two addresses' pairs as a whole and reports no single box, so
            ' all four boxes of both addresses go red. This section has no blank or zero gate. The
            ' raw text of all four boxes goes to the helper, so the helper alone decides whether
            ' two unused addresses count as a match. If a pair helper throws, no separation check
            ' below runs.
            Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
            ' Address 1 takes part in the first nine pair calls, so its two boxes can be set red
            ' up to nine times in one run. Setting the same colour again leaves each box exactly
            ' as a single assignment would.
            Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
            ' Address 2 Tone2 goes red here even when only the Tone1 boxes would clash. The helper
            ' returns one Boolean for the two addresses as a whole, so the code cannot tell which
            ' tone caused the failure.
            Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
            ' The flag is shared across the whole method. Any failing check sets it to True, and
            ' nothing in this method sets it back to False.
            General2ToneFrequencySeparationError = True
        End If
        '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address1Tone2MaskedTextBox.Text, Ch2Address3Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text) = False Then
            ' Every pair call passes the lower address's Tone1 and Tone2 first and the higher
            ' address's Tone1 and Tone2 second. The argument order is therefore the same in all 45
            ' calls.
            Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
            ' Setting the flag a second time changes nothing. It records only that at least one
            ' check failed, not how many failed or which.
            General2ToneFrequencySeparationError = True
        End If
        '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address1Tone2MaskedTextBox.Text, Ch2Address4Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text) = False Then
            ' Worked case: suppose the helper rejects only address 1 against address 4. The
            ' address 2 and address 3 sections then leave their boxes alone, and the pair section
            ' ends with exactly the four boxes of addresses 1 and 4 red.
            Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
            ' No code between the pair section and the single-tone section reads this flag. A True
            ' here does not cut the later checks short.
            General2ToneFrequencySeparationError = True
        End If
        '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address1Tone2MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
            Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
            ' No CSng appears anywhere in the 45 pair sections, and the texts reach the helper
            ' unconverted. An InvalidCastException here can therefore only come from the helper,
            ' and the outer Catch would then skip all 300 single-tone calls.
            General2ToneFrequencySeparationError = True
        End If
        '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address1Tone2MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
            Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
            ' Within this method the flag is only written, never read. The order in which sections
            ' set it has no effect on what runs next.
            General2ToneFrequencySeparationError = True
        End If
        '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address1Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
            ' Like every address from 1 to 10, address 7 takes part in nine pair calls. In six of
            ' them, with addresses 1 to 6, it is the second argument pair. In the other three,
            ' with addresses 8 to 10, it is the first.
            Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address1Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
            Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
            ' The pair section has no Try of its own. It shares the outer Try, whose Catch handles
            ' only InvalidCastException; any other exception raised by a pair helper leaves the
            ' method.
            General2ToneFrequencySeparationError = True
        End If
        '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address1Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
            Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
            ' A box turned red here stays red whatever the single-tone checks later decide. Those
            ' checks only ever add red and never remove what this section set.
            General2ToneFrequencySeparationError = True
        End If
        '9------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address1Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
            Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 10 never appears first in a pair call. In all nine of its pair checks,
            ' against addresses 1 to 9, its texts are passed as the last two arguments.
            Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' This is the last of address 1's nine pair calls. After it, address 1 appears in no
            ' further pair section.
            General2ToneFrequencySeparationError = True
        End If
        '10------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text, Ch2Address3Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text) = False Then
            ' Address 2 is now compared with addresses 3 to 10. Its pairing with address 1 was
            ' done above. Each unordered pair is checked once, lower-numbered address first: 9 + 8
            ' + ... + 1 = 45 calls for addresses 1 to 10. Addresses 11 to 15 take no part in the
            ' pair checks.
            Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
            ' Address 2's boxes can now be reached from two sides: the address 1 check above, and
            ' these eight checks against addresses 3 to 10.
            Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
            ' The flag assignment comes last in each section, after the colours. Nothing depends
            ' on that order, since no step here reads either the colours or the flag.
            General2ToneFrequencySeparationError = True
        End If
        '11------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text, Ch2Address4Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text) = False Then
            Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
            ' Even if addresses 2 and 4 hold identical texts, whether this section fires depends
            ' only on the helper's result for those four strings. This method makes no comparison
            ' of its own.
            General2ToneFrequencySeparationError = True
        End If
        '12------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
            Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 5 is the second argument pair here. It becomes the first in its own five
            ' pair calls, against addresses 6 to 10.
            General2ToneFrequencySeparationError = True
        End If
        '13------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
            Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '14------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
            Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
            ' If the helper throws anything other than InvalidCastException, the exception leaves
            ' the method at this call. Later pair sections and all single-tone checks are then
            ' left unrun, and so is the outer Catch.
            General2ToneFrequencySeparationError = True
        End If
        '15------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
            Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
            Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 9 receives pair checks from addresses 1 to 8 as the second argument pair.
            ' Its only call as the first pair is against address 10.
            General2ToneFrequencySeparationError = True
        End If
        '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
            Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' After this section, address 2 has finished all its pair calls: one with address 1
            ' and eight with addresses 3 to 10.
            General2ToneFrequencySeparationError = True
        End If
        '18------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text, Ch2Address4Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text) = False Then
            ' Address 3 against addresses 4 to 10, 7 calls. Its pairings with addresses 1 and 2
            ' were made above.
            Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
            ' Addresses 1 and 2 have already been checked against address 3 above. This run of
            ' seven calls covers only address 3 against higher addresses, so no pair is checked
            ' twice.
            Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
            ' Counting so far: 9 calls for address 1 plus 8 for address 2, and this is the first
            ' of address 3's 7. That makes 18 calls made once this section finishes.
            General2ToneFrequencySeparationError = True
        End If
        '19------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
            Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '20------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
            Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
            ' Worked case: if address 3 and address 6 are both unused and the helper rejects two
            ' placeholder pairs, all four empty boxes turn red here. This section has no gate that
            ' would stop that.
            General2ToneFrequencySeparationError = True
        End If
        '21------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
            Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '22------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
            Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 8 turns red from this call only when the helper rejects address 3 against
            ' it. Address 8's own pair calls against 9 and 10 come later and cannot undo this.
            General2ToneFrequencySeparationError = True
        End If
        '23------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
            Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '24------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
            Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' This is the last of address 3's seven pair calls. After it, 24 of the 45 pair calls
            ' have been made.
            General2ToneFrequencySeparationError = True
        End If
        '25------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
            ' Address 4 against addresses 5 to 10, 6 calls.
            Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
            ' Address 4 now starts its six calls. 9 + 8 + 7 = 24 calls have already run, so after
            ' these six the count reaches 30.
            Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
            ' The flag does not identify which pair failed. A caller that needs the failing boxes
            ' can learn that only from their BackColor.
            General2ToneFrequencySeparationError = True
        End If
        '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
            Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '27------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
            Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 4's boxes may already be red from the pair calls with addresses 1, 2 or 3.
            ' This section can only add red and never tests the current colour.
            General2ToneFrequencySeparationError = True
        End If
        '28------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
            Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '29------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
            Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 9 is marked from this call only through the helper's result for address 4
            ' against address 9. The colour of the address 4 boxes before the call has no
            ' influence.
            General2ToneFrequencySeparationError = True
        End If
        '30------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
            Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 4's six pair calls end here, bringing the total to 30.
            General2ToneFrequencySeparationError = True
        End If
        '31------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
            ' Address 5 against addresses 6 to 10, 5 calls.
            Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
            ' Address 5 starts its five calls against addresses 6 to 10. After them the total
            ' reaches 35.
            Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
            ' The same flag serves pair and single-tone failures alike, so a True result cannot be
            ' traced back to this section alone.
            General2ToneFrequencySeparationError = True
        End If
        '32------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
            Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
            Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 8 is marked here by a pair result. Its single-tone comparisons with address
            ' 5 come later, from the address 5 blocks.
            General2ToneFrequencySeparationError = True
        End If
        '34------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
            Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '35------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
            Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' This is the last of address 5's five pair calls. 35 of the 45 calls have now run.
            General2ToneFrequencySeparationError = True
        End If
        '36------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
            ' Address 6 against addresses 7 to 10, 4 calls.
            Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
            ' Address 6 starts its four calls against addresses 7 to 10, taking the count to 39.
            Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
            ' An earlier run may already have left the flag True. This method never sets it False,
            ' so the caller decides when it is cleared.
            General2ToneFrequencySeparationError = True
        End If
        '37------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
            Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '38------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
            Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
            ' A red address 9 from this section cannot be told apart from a red address 9 set by
            ' any other section or by a single-tone check.
            General2ToneFrequencySeparationError = True
        End If
        '39------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
            Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 6's four calls end here at 39.
            General2ToneFrequencySeparationError = True
        End If
        '40------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
            ' Address 7 against addresses 8 to 10, 3 calls.
            Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
            ' Address 7 starts its three calls against addresses 8 to 10, which brings the count
            ' to 42.
            Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
            ' Control continues to the next section whatever the result. No pair failure stops the
            ' other pair checks.
            General2ToneFrequencySeparationError = True
        End If
        '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
            Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
            General2ToneFrequencySeparationError = True
        End If
        '42------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
            Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 7's three calls end here at 42.
            General2ToneFrequencySeparationError = True
        End If
        '43------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
            ' Address 8 against addresses 9 and 10, 2 calls.
            Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
            ' Address 8 starts its two calls against addresses 9 and 10, bringing the count to 44.
            Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
            ' After both address 8 calls, only the address 9 against address 10 pair remains.
            General2ToneFrequencySeparationError = True
        End If
        '44------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
            Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 8's calls end here at 44.
            General2ToneFrequencySeparationError = True
        End If
        '45------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If ToneFrequencyPairNotEqualCheckOK(Ch2Address9Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
            ' Last pair, address 9 against address 10. This completes the 45 combinations of ten
            ' addresses.
            Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
            ' Address 9 Tone2 and both address 10 boxes turn red together with address 9 Tone1,
            ' even when only one of the four texts is involved in the clash.
            Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' After this flag assignment the pair section is over. Control passes to the
            ' single-tone section, which starts with its own Try for address 1 Tone1.
            General2ToneFrequencySeparationError = True
        End If
        '+++++++++++++++++++++++++++++++++++++++++++  SEPARATETIONS ------------------------------------------------------------------------------------------------------------------------------------------------------------------
        'SEPARATETIONS ------------------------------------------------------------------------------------------------------------------------------------------------------------------
        'SEPARATETIONS ------------------------------------------------------------------------------------------------------------------------------------------------------------------
        'SEPARATETIONS ------------------------------------------------------------------------------------------------------------------------------------------------------------------
        'SEPARATETIONS ------------------------------------------------------------------------------------------------------------------------------------------------------------------
        'SEPARATETIONS ------------------------------------------------------------------------------------------------------------------------------------------------------------------
        '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Try
            ' The text is compared with exactly four spaces followed by a point before any
            ' parsing. A box holding exactly that is skipped with none of its checks run, so an
            ' empty box never starts a conflict from its own block.
            If Ch2Address1Tone1MaskedTextBox.Text <> "    ." Then
                ' A tone of zero is skipped the same way as an empty box. Only this box is gated.
                ' The partner box handed to each helper below is not tested for blank or zero
                ' here, so the helper receives that text as it stands. CSng throws on text it
                ' cannot convert. Inside this Try the exception is swallowed, so the rest of the
                ' Address1Tone1 checks are skipped silently: no box turns red and the flag is not
                ' set.
                If CSng(Ch2Address1Tone1MaskedTextBox.Text) <> 0 Then
                    ' Compares address 1's own two tones, using
                    ' ToneFrequencyNotEqualSeparationCheckOK rather than the helper used between
                    ' different addresses. This runs only from the Tone1 block. When Tone1 is
                    ' blank or zero, the two tones of address 1 are never compared with each
                    ' other. The same holds for every address up to 10.
                    If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address1Tone2MaskedTextBox.Text) = False Then
                        ' The own-pair helper marks both boxes of address 1 together. Nothing here
                        ' tells which of the two tones is at fault.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        ' Address 1 Tone2 can turn red here while holding the placeholder text,
                        ' because its value is passed to the helper without any blank or zero
                        ' test.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        ' Unlike the pair section, this assignment runs inside the inner Try. It
                        ' is reached only if CSng and the helper call above both completed without
                        ' throwing.
                        General2ToneFrequencySeparationError = True
                    End If
                    '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address2Tone1MaskedTextBox.Text) = False Then
                        ' Only the two boxes being compared go red here, unlike the pair checks
                        ' above, which mark four.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        ' Only address 2 Tone1 is marked from this comparison, so address 2 Tone2
                        ' keeps its colour unless another check reaches it. For example, if the
                        ' helper rejects address 1 Tone1 against address 2 Tone1 but accepts it
                        ' against address 2 Tone2, exactly these two boxes turn red.
                        Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                        ' If the helper throws, this assignment is not reached and the inner Catch
                        ' swallows the exception. Checks already made in this block keep their
                        ' effect, but the remaining ones are lost.
                        General2ToneFrequencySeparationError = True
                    End If
                    '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text) = False Then
                        ' This is the only place address 1 Tone1 meets address 2 Tone2. The
                        ' address 2 blocks compare only with higher addresses.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address3Tone1MaskedTextBox.Text) = False Then
                        ' Addresses 3 to 10 each get two comparisons in a row, Tone1 then Tone2,
                        ' in the same pattern as address 2.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text) = False Then
                        ' Address 3 Tone2 may be marked here, and marked again later from the
                        ' address 1 Tone2 block. Both markings are independent of each other.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address4Tone1MaskedTextBox.Text) = False Then
                        ' If address 4 Tone1 is blank, its placeholder text still arrives here as
                        ' the second argument. The address 4 Tone1 block will skip itself later,
                        ' but this comparison runs, and a blank address 4 Tone1 turns red if the
                        ' helper returns False for it.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text) = False Then
                        ' Address 4 Tone2 turns red from this comparison only when the helper
                        ' rejects the two texts. Its red state does not depend on whether address
                        ' 4 Tone1 also failed.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text) = False Then
                        ' This is the seventh comparison of address 1 Tone1 after its own-pair
                        ' check. If the helper threw here, the inner Catch would drop the
                        ' remaining 17 calls in this block.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '9------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
                        ' Address 5 Tone2 is first compared with address 1 here. Its own block
                        ' later compares it only with addresses 6 to 15.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '10------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text) = False Then
                        ' Address 6 Tone1 is reached from this block and from the address 1 Tone2
                        ' block. These are the only two places address 1 meets it in the
                        ' single-tone checks.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '11------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
                        ' The pair check between addresses 1 and 6 above may already have turned
                        ' these boxes red. That marking stays whatever this call returns.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '12------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                        ' Address 7 Tone1 is marked from address 1 Tone1 here. Address 7 Tone1's
                        ' own block looks only at its own Tone2 and at higher addresses.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '13------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                        ' Only these two boxes change. The address 7 Tone1 box is left alone even
                        ' if this comparison fails.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '14------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                        ' Address 8 Tone1 receives comparisons from every earlier two-tone box,
                        ' both tones of addresses 1 to 7, before its own block runs.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '15------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                        ' Address 8 Tone2 can be red before the address 8 Tone2 block starts. That
                        ' block does not test the colour and runs its checks regardless.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                        ' Address 9 Tone1's placeholder text, if unused, is passed unchanged here.
                        ' The helper alone decides whether it passes.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                        ' If this helper call threw, the comparisons with address 10 and with
                        ' addresses 11 to 15 would be lost for address 1 Tone1. No flag would show
                        ' that.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '18------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                        ' Address 10 Tone1 is the last two-tone partner of address 1 Tone1. From
                        ' here on the partners are single-tone addresses.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '19------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                        ' This is the last two-tone comparison for address 1 Tone1, the nineteenth
                        ' call of the block counting the own-pair check.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                        ' After this assignment, 19 of the block's 24 calls have been made. The
                        ' five single-tone comparisons follow.
                        General2ToneFrequencySeparationError = True
                    End If
                    '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                        ' Addresses 11 to 15 have only a Tone1 box, so each of them takes a single
                        ' comparison. Address 1 Tone1 makes 1 own-pair check, 18 checks against
                        ' the two-tone boxes of addresses 2 to 10, and 5 checks against
                        ' single-tone boxes: 24 calls.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                        ' The single-tone boxes are marked here in the same way as the two-tone
                        ' partners: only the box compared, plus address 1 Tone1.
                        General2ToneFrequencySeparationError = True
                    End If
                    '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                        ' When compared with address 1, the single-tone addresses use the same
                        ' helper as the two-tone boxes. Only the comparisons among addresses 11 to
                        ' 15 switch to the other helper.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                        ' Address 13 Tone1 is compared with address 1 Tone1 only here. Address
                        ' 13's own block later looks only at addresses 14 and 15.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                        ' Address 14 Tone1 is reached from every earlier box's block. Its own
                        ' block then makes a single comparison, with address 15.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                        ' This is the last of the 24 calls for address 1 Tone1.
                        Ch2Address1Tone1MaskedTextBox.BackColor = Color.Red
                        Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                        ' With no exception, control leaves the inner Try normally and goes on to
                        ' the address 1 Tone2 block. The inner Catch runs only on an exception.
                        General2ToneFrequencySeparationError = True
                    End If
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Catch ex As Exception 'do nothing     
        End Try
        ' Address1Tone2 gets its own Try. A conversion failure in the Address1Tone1 block above
        ' therefore does not stop these checks. A failure here skips only the rest of this block,
        ' again with no red box and no flag.
        Try
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            If Ch2Address1Tone2MaskedTextBox.Text <> "    ." Then
                ' Zero is skipped as unused. A CSng failure is swallowed by the Try around this
                ' block. Address 1 Tone2 has no own-pair check because the Tone1 block covers it.
                ' It is compared with both tones of addresses 2 to 10 and with addresses 11 to 15:
                ' 18 + 5 = 23 calls.
                If CSng(Ch2Address1Tone2MaskedTextBox.Text) <> 0 Then
                    '1------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address2Tone1MaskedTextBox.Text) = False Then
                        ' Address 1 Tone2 against address 2 Tone1 is made only from here. The
                        ' address 2 blocks never look back at address 1.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                        ' This is reached only if this block's CSng and the helper succeeded. A
                        ' conversion failure earlier in the block skips it along with every later
                        ' check in the block, and neither flag records the failure.
                        General2ToneFrequencySeparationError = True
                    End If
                    '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text) = False Then
                        ' Address 2 Tone2 is now compared with both tones of address 1, once from
                        ' each address 1 block. If both address 1 boxes are blank or zero, it has
                        ' no comparison with address 1 at all.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address3Tone1MaskedTextBox.Text) = False Then
                        ' Address 3 Tone1 can be marked from address 1 Tone1 above and again here.
                        ' Both results add red independently.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text) = False Then
                        ' The helper gets address 1 Tone2 first in every call of this block. The
                        ' argument order is the same as in the Tone1 block, with the address 1 box
                        ' always first.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If

                    '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address4Tone1MaskedTextBox.Text) = False Then
                        ' If address 4 Tone1 is blank, its placeholder text is still passed here.
                        ' Only address 1 Tone2 is gated in this block.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text) = False Then
                        ' After this comparison, address 1 Tone2 has met both tones of addresses
                        ' 2, 3 and 4, which is 6 of its 23 calls.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text) = False Then
                        ' Address 5 Tone1 turns red here only from the helper's result for these
                        ' two texts. Its colour before the call plays no part.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
                        ' This is the eighth of 23 calls. A throw here would cost the remaining 15
                        ' in this block, with no flag set for it.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '9------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text) = False Then
                        ' Address 6 Tone1 receives its second comparison with address 1 here. The
                        ' first came from the address 1 Tone1 block.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '10------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
                        ' Address 6 Tone2 can be red already, from the pair section or from
                        ' address 1 Tone1. This call does not check that.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '11------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                        ' Address 7 Tone1 is marked together with address 1 Tone2, never with
                        ' address 1 Tone1, from this call.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '12------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                        ' Only these two boxes change. The pair result for addresses 1 and 7 above
                        ' is separate and may have marked all four.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '13------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                        ' Address 8 Tone1 meets address 1 Tone2 only here.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '14------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                        ' After this call, 14 of the block's 23 calls are done.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '15------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                        ' Address 9 Tone1's own block later compares it with its Tone2, address 10
                        ' and addresses 11 to 15. Address 1 reaches it only from the address 1
                        ' blocks.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                        ' This is the sixteenth call of the block. If it threw, the two address 10
                        ' comparisons and all five single-tone comparisons would be lost.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                        ' Address 10 Tone1 receives this call and the matching one from the
                        ' address 1 Tone1 block. Those are its only comparisons with address 1.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '18------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                        ' This is the last two-tone partner for address 1 Tone2.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                        ' After this assignment, 18 of the block's 23 calls are done. The five
                        ' single-tone comparisons follow.
                        General2ToneFrequencySeparationError = True
                    End If
                    '19------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                        ' Address 11 Tone1 is compared with both tones of address 1, once from
                        ' each address 1 block.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                        ' Address 12 Tone1 turns red here only from the helper's result for
                        ' address 1 Tone2 against it.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                        ' Address 13 Tone1 meets address 1 Tone2 only here.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                        ' If the helper threw on this call, the one remaining comparison with
                        ' address 15 would be skipped silently.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                        General2ToneFrequencySeparationError = True
                    End If
                    '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    If ToneFrequencySeparationCheckOK(Ch2Address1Tone2MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                        ' This is the last call for address 1 Tone2. The block's 23 calls plus the
                        ' 24 above make 47 single-tone calls for address 1.
                        Ch2Address1Tone2MaskedTextBox.BackColor = Color.Red
                        Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                        ' Control now leaves the last inner Try. Every later block shares only the
                        ' outer Try.
                        General2ToneFrequencySeparationError = True
                    End If
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Catch ex As Exception 'do nothing 
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        End Try
        '****************************************************************************************************************************************************************
        If Ch2Address2Tone1MaskedTextBox.Text <> "    ." Then
            ' From this block on there is no Try of its own. If CSng cannot convert this box's text,
            ' the exception ends the checks and none of the later checks run. Boxes already turned
            ' red stay red. The blank placeholder text is caught by the comparison just above, so
            ' it never reaches CSng.
            If CSng(Ch2Address2Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 2's own two tones. This is skipped when Tone2 is filled but Tone1 is
                ' blank or zero. Address 2 Tone1 then continues with 16 two-tone boxes and 5
                ' single-tone boxes: 22 calls in all.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 2 Tone1. Had it failed, the
                    ' outer Catch would have skipped all 253 remaining single-tone calls, which is
                    ' 300 less the 47 made for address 1.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    ' Address 2 Tone2 can turn red here before its own block has run. That later
                    ' block never clears it.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    ' From this point on, an InvalidCastException from CSng or a helper goes to
                    ' the outer Catch. The flag set here survives, but the remaining checks do not
                    ' run.
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address3Tone1MaskedTextBox.Text) = False Then
                    ' Address 2 Tone1 and address 3 Tone1 are compared only here. The address 3
                    ' blocks compare only with higher addresses.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text) = False Then
                    ' Address 3 Tone2 meets address 2 Tone1 only here.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address4Tone1MaskedTextBox.Text) = False Then
                    ' Worked case: if address 4 Tone1 is blank, its placeholder text still goes to
                    ' the helper from here, because only address 2 Tone1 passed the gate.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text) = False Then
                    ' After this call, address 2 Tone1 has made 5 of its 22 calls: its own pair
                    ' plus both tones of addresses 3 and 4.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text) = False Then
                    ' Address 5 Tone1 is marked alongside address 2 Tone1 only, not address 2
                    ' Tone2.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
                    ' A helper exception other than InvalidCastException here leaves the method
                    ' entirely, since the outer Catch does not handle it.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text) = False Then
                    ' Address 6 Tone1 meets address 2 Tone1 only from this block.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '9------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
                    ' This is the ninth call. A throw here would lose the remaining 13 calls in
                    ' this block and every later block.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '10------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                    ' Address 7 Tone1 is compared with address 2 Tone1 here and with address 2
                    ' Tone2 in the next block.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '11------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                    ' The result here is independent of the pair check between addresses 2 and 7,
                    ' which may already have marked all four boxes.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '12------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' Address 8 Tone1 receives this comparison whether or not it is blank. Its own
                    ' block would skip itself if it were.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '13------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 12 of the 22 calls for address 2 Tone1 are done.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '14------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 2 Tone1 only here.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '15------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' Address 9 Tone2 may be red from an earlier comparison with address 1. This
                    ' call adds red only if its own result fails.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 2 Tone1 only here.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 2 Tone1, the sixteenth call
                    ' of the block.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '18------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The single-tone partners follow. Each is compared with address 2 Tone1 once,
                    ' with the same helper as the two-tone partners.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '19------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 2 Tone1 only here.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '20------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' After this call, 20 of the 22 calls for address 2 Tone1 are done.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '21------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' If this helper threw an InvalidCastException, the exception flag would be
                    ' set and the single comparison left in this block would never run, nor would
                    ' any later block.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '22------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of the 22 calls. With the 47 for address 1, 69 single-tone
                    ' calls have been made.
                    Ch2Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    ' The flag is set here after the colours, exactly as in every other check. The
                    ' ending brace of the zero gate follows.
                    General2ToneFrequencySeparationError = True
                End If
            End If

        End If
        '**************************************************************************************************************************************************************

        If Ch2Address2Tone2MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped, and a CSng failure leaves the method. Address 2 Tone2 is compared
            ' with addresses 3 to 10 and 11 to 15: 16 + 5 = 21 calls. Comparisons with address 1
            ' were made from address 1's blocks. If those blocks were skipped as blank or zero, no
            ' comparison between addresses 1 and 2 takes place from either side.
            If CSng(Ch2Address2Tone2MaskedTextBox.Text) <> 0 Then
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address3Tone1MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 2 Tone2. A failure would
                    ' have skipped the 231 single-tone calls that follow, which is 300 less the 69
                    ' made so far.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    ' Address 3 Tone1 turns red here even if its own block will later skip it as
                    ' blank.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    ' Setting the flag does not end the block. The remaining 20 comparisons of
                    ' address 2 Tone2 still run.
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text) = False Then
                    ' Address 3 Tone2 is compared with both tones of address 2 only from the
                    ' address 2 blocks.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address4Tone1MaskedTextBox.Text) = False Then
                    ' Address 4 Tone1 meets address 2 Tone2 only here.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 4 of the 21 calls for address 2 Tone2 are done.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text) = False Then
                    ' Address 5 Tone1 is marked alongside address 2 Tone2 only.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
                    ' The helper gets the address 2 Tone2 text first, as in every call of this
                    ' block.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text) = False Then
                    ' Address 6 Tone1 meets address 2 Tone2 only here.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '9------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
                    ' A throw here would lose 13 calls in this block and everything after it.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '10------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                    ' Address 7 Tone1 is reached from every earlier box's block, including this
                    ' one.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '11------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 10 of the 21 calls are done.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '12------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' Address 8 Tone1 meets address 2 Tone2 only here.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '13------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' The result here is separate from the pair check between addresses 2 and 8,
                    ' which looks at all four boxes at once.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '14------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 2 Tone2 only here.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '15------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 14 of the 21 calls are done.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 2 Tone2 only here.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 2 Tone2.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '18------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The single-tone partners follow, five calls with the same helper.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '19------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 2 Tone2 only here.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '20------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 turns red here only from this helper result.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '21------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 2 Tone2 only here.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '22------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address2Tone2MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 21 calls. Addresses 1 and 2 have now made 90 single-tone
                    ' calls in all.
                    Ch2Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    ' Once this block ends, addresses 1 and 2 have no further comparisons to make.
                    ' All their partners from address 3 up have been covered from their side.
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
        '#######################################################################################################################################################################################
        If Ch2Address3Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped as unused. With no Try, a CSng failure here ends the method with
            ' every later block unrun. Address 3 Tone1 makes 1 + 14 + 5 = 20 calls.
            If CSng(Ch2Address3Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 3's own two tones. This is skipped whenever Tone1 is blank or zero.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 3 Tone1. A failure would
                    ' have cost the 210 calls from here on, which is 300 less the 90 made for
                    ' addresses 1 and 2.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    ' Address 3 Tone2 may turn red here before its own block runs. Its block does
                    ' not undo this.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    ' The flag may already be True from the pair section or earlier blocks.
                    ' Nothing here depends on its earlier value.
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address4Tone1MaskedTextBox.Text) = False Then
                    ' Address 4 Tone1 meets address 3 Tone1 only here.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text) = False Then
                    ' Address 4 Tone2 meets address 3 Tone1 only here.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text) = False Then
                    ' Address 5 Tone1 is passed as it stands, even if it holds the placeholder
                    ' text.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 5 of the 20 calls for address 3 Tone1 are done.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text) = False Then
                    ' Address 6 Tone1 meets address 3 Tone1 only here.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
                    ' Address 6 Tone2 is marked alongside address 3 Tone1 only.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                    ' Address 7 Tone1 meets address 3 Tone1 only here.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '9------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                    ' A throw here would lose the remaining 11 calls of this block and every later
                    ' block.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '10------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' Address 8 Tone1 meets address 3 Tone1 only here.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '11------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 11 of the 20 calls are done.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 3 Tone1 only here.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' Address 9 Tone2 is marked alongside address 3 Tone1 only.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '18------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 3 Tone1 only here.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '19------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 3 Tone1, the fifteenth call
                    ' of the block.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 3 Tone1 start here.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 3 Tone1 only here.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 3 Tone1 only here.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' If this helper threw an InvalidCastException, the exception flag would be
                    ' set and the address 15 comparison skipped.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 20 calls, bringing the total to 110.
                    Ch2Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
        '!!!!!!!!!!!!!!
        If Ch2Address3Tone2MaskedTextBox.Text <> "    ." Then
            ' Address 3 Tone2 has no own-pair check, since the Tone1 block covers it. It makes 14
            ' + 5 = 19 calls. A CSng failure ends the method.
            If CSng(Ch2Address3Tone2MaskedTextBox.Text) <> 0 Then
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address4Tone1MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 3 Tone2. A failure would
                    ' have skipped the 190 calls still to come.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    ' Address 4 Tone1 may already be red from the address 3 Tone1 block. This call
                    ' adds red only on its own result.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text) = False Then
                    ' Address 4 Tone2 meets address 3 Tone2 only here.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text) = False Then
                    ' Address 5 Tone1 meets address 3 Tone2 only here.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 4 of the 19 calls for address 3 Tone2 are done.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text) = False Then
                    ' Address 6 Tone1 meets address 3 Tone2 only here.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
                    ' Address 6 Tone2 is marked alongside address 3 Tone2 only.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                    ' Address 7 Tone1 meets address 3 Tone2 only here.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '9------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                    ' A throw here would lose the remaining 11 calls of this block and every later
                    ' block.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '10------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' Address 8 Tone1 meets address 3 Tone2 only here.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '11------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 10 of the 19 calls are done.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 3 Tone2 only here.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' Address 9 Tone2 is marked alongside address 3 Tone2 only.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '18------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 3 Tone2 only here.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '19------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 3 Tone2.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 3 Tone2 start here.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 3 Tone2 only here.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 3 Tone2 only here.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 3 Tone2 only here.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address3Tone2MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 19 calls, bringing the total to 129.
                    Ch2Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
        '########################################################################################################################################################################################
        If Ch2Address4Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. Address 4 Tone1 makes 1 + 12 + 5 =
            ' 18 calls.
            If CSng(Ch2Address4Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 4's own two tones. This is skipped whenever Tone1 is blank or zero.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 4 Tone1. A failure would
                    ' have skipped the 171 calls from here on.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    ' Address 4 Tone2 may turn red here even if its own block later skips it as
                    ' blank or zero.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text) = False Then
                    ' Address 5 Tone1 meets address 4 Tone1 only here.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
                    ' Address 5 Tone2 meets address 4 Tone1 only here.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text) = False Then
                    ' After this call, 4 of the 18 calls for address 4 Tone1 are done.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
                    ' Address 6 Tone2 is marked alongside address 4 Tone1 only.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                    ' Address 7 Tone1 meets address 4 Tone1 only here.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                    ' Address 7 Tone2 meets address 4 Tone1 only here.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' A throw here would lose the remaining 10 calls of this block and every later
                    ' block.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '9------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' Address 8 Tone2 meets address 4 Tone1 only here.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 4 Tone1 only here.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 11 of the 18 calls are done.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '18------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 4 Tone1 only here.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '19------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 4 Tone1.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 4 Tone1 start here.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 4 Tone1 only here.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 4 Tone1 only here.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 4 Tone1 only here.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 18 calls, bringing the total to 147.
                    Ch2Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '^^^^^^^^^^^^^^^^^^^^^^^^^^^
            End If
        End If

        ' Address 4 Tone2 is compared only with later boxes: both tones of addresses 5 to 10, then
        ' addresses 11 to 15.
        If Ch2Address4Tone2MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. This block makes 12 + 5 = 17 calls.
            If CSng(Ch2Address4Tone2MaskedTextBox.Text) <> 0 Then
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address5Tone1MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 4 Tone2. A failure would
                    ' have skipped the 153 calls from here on.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
                    ' Address 5 Tone2 meets address 4 Tone2 only here.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text) = False Then
                    ' Address 6 Tone1 meets address 4 Tone2 only here.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 4 of the 17 calls for address 4 Tone2 are done.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                    ' Address 7 Tone1 meets address 4 Tone2 only here.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                    ' Address 7 Tone2 is marked alongside address 4 Tone2 only.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' A throw here would lose the remaining 10 calls of this block and every later
                    ' block.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '9------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' Address 8 Tone2 meets address 4 Tone2 only here.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 4 Tone2 only here.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' Address 9 Tone2 meets address 4 Tone2 only here.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '18------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 4 Tone2 only here.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '19------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 4 Tone2.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 4 Tone2 start here.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 4 Tone2 only here.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 4 Tone2 only here.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 4 Tone2 only here.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address4Tone2MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 17 calls, bringing the total to 164.
                    Ch2Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
        '&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&%&
        If Ch2Address5Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. Address 5 Tone1 makes 1 + 10 + 5 =
            ' 16 calls.
            If CSng(Ch2Address5Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 5's own two tones. This is skipped whenever Tone1 is blank or zero.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 5 Tone1. A failure would
                    ' have skipped the 136 calls from here on.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    ' Address 5 Tone2 may turn red here before its own block runs.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text) = False Then
                    ' Address 6 Tone1 meets address 5 Tone1 only here.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
                    ' Address 6 Tone2 meets address 5 Tone1 only here.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                    ' Address 7 Tone1 meets address 5 Tone1 only here.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 5 of the 16 calls for address 5 Tone1 are done.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' Address 8 Tone1 meets address 5 Tone1 only here.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' A throw here would lose the remaining 9 calls of this block and every later
                    ' block.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 5 Tone1 only here.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '9------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' Address 9 Tone2 meets address 5 Tone1 only here.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 5 Tone1 only here.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 5 Tone1.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 5 Tone1 start here.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 5 Tone1 only here.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 5 Tone1 only here.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 5 Tone1 only here.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 16 calls, bringing the total to 180.
                    Ch2Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
        '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
        If Ch2Address5Tone2MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. Address 5 Tone2 makes 10 + 5 = 15
            ' calls.
            If CSng(Ch2Address5Tone2MaskedTextBox.Text) <> 0 Then
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address6Tone1MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 5 Tone2. A failure would
                    ' have skipped the 120 calls from here on.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
                    ' Address 6 Tone2 meets address 5 Tone2 only here.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                    ' Address 7 Tone1 meets address 5 Tone2 only here.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 4 of the 15 calls for address 5 Tone2 are done.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' Address 8 Tone1 meets address 5 Tone2 only here.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' Address 8 Tone2 meets address 5 Tone2 only here.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' A throw here would lose the remaining 8 calls of this block and every later
                    ' block.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '9------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' Address 9 Tone2 meets address 5 Tone2 only here.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 5 Tone2 only here.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 5 Tone2.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 5 Tone2 start here.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 5 Tone2 only here.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 5 Tone2 only here.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 5 Tone2 only here.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address5Tone2MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 15 calls, bringing the total to 195.
                    Ch2Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
    
        ' Address 6 Tone1 is compared with its own Tone2, with both tones of addresses 7 to 10,
        ' and with addresses 11 to 15.
        If Ch2Address6Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. This block makes 1 + 8 + 5 = 14
            ' calls.
            If CSng(Ch2Address6Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 6's own two tones. This is skipped whenever Tone1 is blank or zero.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 6 Tone1. A failure would
                    ' have skipped the 105 calls from here on.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    ' Address 6 Tone2 may turn red here before its own block runs.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                    ' Address 7 Tone1 meets address 6 Tone1 only here.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                    ' Address 7 Tone2 meets address 6 Tone1 only here.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' Address 8 Tone1 meets address 6 Tone1 only here.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 5 of the 14 calls for address 6 Tone1 are done.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 6 Tone1 only here.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' A throw here would lose the remaining 7 calls of this block and every later
                    ' block.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 6 Tone1 only here.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 6 Tone1.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 6 Tone1 start here.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 6 Tone1 only here.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 6 Tone1 only here.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 6 Tone1 only here.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 14 calls, bringing the total to 209.
                    Ch2Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' Address 6 Tone2 is compared with both tones of addresses 7 to 10 and with addresses 11
        ' to 15.
        If Ch2Address6Tone2MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. This block makes 8 + 5 = 13 calls.
            If CSng(Ch2Address6Tone2MaskedTextBox.Text) <> 0 Then
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address7Tone1MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 6 Tone2. A failure would
                    ' have skipped the 91 calls from here on.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                    ' Address 7 Tone2 meets address 6 Tone2 only here.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' Address 8 Tone1 meets address 6 Tone2 only here.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 4 of the 13 calls for address 6 Tone2 are done.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 6 Tone2 only here.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' A throw here would lose the remaining 7 calls of this block and every later
                    ' block.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 6 Tone2 only here.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 6 Tone2.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 6 Tone2 start here.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 6 Tone2 only here.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 6 Tone2 only here.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 6 Tone2 only here.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address6Tone2MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 13 calls, bringing the total to 222.
                    Ch2Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
  
        ' Address 7 Tone1 is compared with its own Tone2, with both tones of addresses 8 to 10,
        ' and with addresses 11 to 15.
        If Ch2Address7Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. This block makes 1 + 6 + 5 = 12
            ' calls.
            If CSng(Ch2Address7Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 7's own two tones. This is skipped whenever Tone1 is blank or zero.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 7 Tone1. A failure would
                    ' have skipped the 78 calls from here on.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    ' Address 7 Tone2 may turn red here before its own block runs.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' Address 8 Tone1 meets address 7 Tone1 only here.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' Address 8 Tone2 meets address 7 Tone1 only here.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 7 Tone1 only here.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 5 of the 12 calls for address 7 Tone1 are done.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 7 Tone1 only here.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 7 Tone1.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 7 Tone1 start here.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 7 Tone1 only here.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 7 Tone1 only here.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 7 Tone1 only here.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 12 calls, bringing the total to 234.
                    Ch2Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' Address 7 Tone2 is compared with both tones of addresses 8 to 10 and with addresses 11
        ' to 15.
        If Ch2Address7Tone2MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. This block makes 6 + 5 = 11 calls.
            If CSng(Ch2Address7Tone2MaskedTextBox.Text) <> 0 Then
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone2MaskedTextBox.Text, Ch2Address8Tone1MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 7 Tone2. A failure would
                    ' have skipped the 66 calls from here on.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone2MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' Address 8 Tone2 meets address 7 Tone2 only here.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 7 Tone2 only here.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone2MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' After this call, 4 of the 11 calls for address 7 Tone2 are done.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '16------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 7 Tone2 only here.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '17------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone2MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 7 Tone2.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone2MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 7 Tone2 start here.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone2MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 7 Tone2 only here.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone2MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 7 Tone2 only here.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone2MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 7 Tone2 only here.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address7Tone2MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 11 calls, bringing the total to 245.
                    Ch2Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' Address 8 Tone1 is compared with its own Tone2, with both tones of addresses 9 and 10,
        ' and with addresses 11 to 15.
        If Ch2Address8Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. This block makes 1 + 4 + 5 = 10
            ' calls.
            If CSng(Ch2Address8Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 8's own two tones. This is skipped whenever Tone1 is blank or zero.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 8 Tone1. A failure would
                    ' have skipped the 55 calls from here on.
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    ' Address 8 Tone2 may turn red here before its own block runs.
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Address 9 Tone1 meets address 8 Tone1 only here.
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' Address 9 Tone2 meets address 8 Tone1 only here.
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 8 Tone1 only here.
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 8 Tone1.
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 8 Tone1 start here.
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 8 Tone1 only here.
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 8 Tone1 only here.
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 8 Tone1 only here.
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 10 calls, bringing the total to 255.
                    Ch2Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' Address 8 Tone2 is compared with both tones of addresses 9 and 10 and with addresses 11
        ' to 15.
        If Ch2Address8Tone2MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. This block makes 4 + 5 = 9 calls.
            If CSng(Ch2Address8Tone2MaskedTextBox.Text) <> 0 Then
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone2MaskedTextBox.Text, Ch2Address9Tone1MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 8 Tone2. A failure would
                    ' have skipped the 45 calls from here on.
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone2MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' Address 9 Tone2 meets address 8 Tone2 only here.
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 8 Tone2 only here.
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone2MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' This is the last two-tone comparison for address 8 Tone2.
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '26------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone2MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 8 Tone2 start here.
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '33------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone2MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 8 Tone2 only here.
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '41------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone2MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 8 Tone2 only here.
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '50------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone2MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 8 Tone2 only here.
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '60------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address8Tone2MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 9 calls, bringing the total to 264.
                    Ch2Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' Address 9 Tone1 is compared with its own Tone2, with both tones of address 10, and with
        ' addresses 11 to 15.
        If Ch2Address9Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. This block makes 1 + 2 + 5 = 8
            ' calls.
            If CSng(Ch2Address9Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 9's own two tones. This is skipped whenever Tone1 is blank or zero.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address9Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 9 Tone1. A failure would
                    ' have skipped the 36 calls from here on.
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    ' Address 9 Tone2 may turn red here before its own block runs.
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone1MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Address 10 Tone1 meets address 9 Tone1 only here.
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' Address 10 Tone2 meets address 9 Tone1 only here.
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone1MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 9 Tone1 start here.
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone1MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 9 Tone1 only here.
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 9 Tone1 only here.
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 9 Tone1 only here.
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 8 calls, bringing the total to 272.
                    Ch2Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' Address 9 Tone2 is compared with both tones of address 10 and with addresses 11 to 15.
        If Ch2Address9Tone2MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. This block makes 2 + 5 = 7 calls.
            If CSng(Ch2Address9Tone2MaskedTextBox.Text) <> 0 Then
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone2MaskedTextBox.Text, Ch2Address10Tone1MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 9 Tone2. A failure would
                    ' have skipped the 28 calls from here on.
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone2MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' Address 10 Tone2 meets address 9 Tone2 only here.
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone2MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five single-tone comparisons for address 9 Tone2 start here.
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone2MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 9 Tone2 only here.
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone2MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 9 Tone2 only here.
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '7------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone2MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 9 Tone2 only here.
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '8------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address9Tone2MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 7 calls, bringing the total to 279.
                    Ch2Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' Address 10 is the last two-tone address. Its Tone1 is left with its own Tone2 and the
        ' five single-tone boxes.
        If Ch2Address10Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method. This block makes 1 + 5 = 6 calls.
            If CSng(Ch2Address10Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 10's own two tones. This is skipped whenever Tone1 is blank or zero.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address10Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 10 Tone1. A failure would
                    ' have skipped the 21 calls from here on.
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    ' Address 10 Tone2 may turn red here before its own block runs.
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address10Tone1MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' From here address 10 Tone1 meets only single-tone addresses, one call each.
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address10Tone1MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 10 Tone1 only here.
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address10Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 10 Tone1 only here.
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address10Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 10 Tone1 only here.
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '6------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address10Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of 6 calls, bringing the total to 285.
                    Ch2Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
  
        ' No later two-tone address exists, so address 10 Tone2 is compared only with addresses 11
        ' to 15. Its pairing with its own Tone1 is made in the block above.
        If Ch2Address10Tone2MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped as unused. If CSng cannot convert the text, the remaining 15
            ' single-tone calls, 5 here and 10 among addresses 11 to 15, never run.
            If CSng(Ch2Address10Tone2MaskedTextBox.Text) <> 0 Then
                ' This block makes 5 calls. Counting every block, addresses 1 to 10 make 4 × 45 +
                ' 110 = 290 single-tone calls when all boxes are filled.
                If ToneFrequencySeparationCheckOK(Ch2Address10Tone2MaskedTextBox.Text, Ch2Address11Tone1MaskedTextBox.Text) = False Then
                    ' Address 11 Tone1 meets address 10 Tone2 only here.
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address10Tone2MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Address 12 Tone1 meets address 10 Tone2 only here.
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address10Tone2MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 10 Tone2 only here.
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address10Tone2MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 10 Tone2 only here.
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '5------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencySeparationCheckOK(Ch2Address10Tone2MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last call involving a two-tone box, bringing the total to 290.
                    Ch2Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' From here only the single-tone addresses remain. Each is compared with the later ones
        ' only, so 11 to 15 take 4 + 3 + 2 + 1 = 10 calls. Together with the 290 above, that gives
        ' 300.
        If Ch2Address11Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method, and the remaining single-tone
            ' checks are skipped.
            If CSng(Ch2Address11Tone1MaskedTextBox.Text) <> 0 Then
                ' The single-tone addresses 11 to 15 are compared with each other through
                ' ToneFrequencyNotEqualSeparationCheckOK. Every comparison involving addresses 1
                ' to 10 uses ToneFrequencySeparationCheckOK instead, except the check between an
                ' address's own two tones. Whatever rule the NotEqual helper applies is therefore
                ' the rule among these five tones. Changing the other helper does not affect them.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address11Tone1MaskedTextBox.Text, Ch2Address12Tone1MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 11 Tone1. A failure would
                    ' have skipped all 10 comparisons among addresses 11 to 15.
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address11Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Address 13 Tone1 meets address 11 Tone1 only here.
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address11Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 11 Tone1 only here.
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '4------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address11Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of address 11's 4 calls, bringing the total to 294.
                    Ch2Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
   
        ' Address 12 against addresses 13 to 15, 3 calls. Its pairing with address 11 was made
        ' above.
        If Ch2Address12Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method.
            If CSng(Ch2Address12Tone1MaskedTextBox.Text) <> 0 Then
                ' Same helper as the other single-tone pairs, not the cross-address helper used
                ' for addresses 1 to 10.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address12Tone1MaskedTextBox.Text, Ch2Address13Tone1MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 12 Tone1. A failure would
                    ' have skipped the last 6 calls.
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address12Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Address 14 Tone1 meets address 12 Tone1 only here.
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '3------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address12Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of address 12's 3 calls, bringing the total to 297.
                    Ch2Address12Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
   
        ' Address 13 against addresses 14 and 15, 2 calls.
        If Ch2Address13Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method.
            If CSng(Ch2Address13Tone1MaskedTextBox.Text) <> 0 Then
                ' Same helper as the other single-tone pairs.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address13Tone1MaskedTextBox.Text, Ch2Address14Tone1MaskedTextBox.Text) = False Then
                    ' Reaching this point means CSng converted address 13 Tone1. A failure would
                    ' have skipped the last 3 calls.
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
                '2------------------------------------------------------------------------------------------------------------------------------------------------------------------
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address13Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last of address 13's 2 calls, bringing the total to 299.
                    Ch2Address13Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
  
        ' Address 15 has no block of its own. Every comparison involving it is made from an
        ' earlier box's block. A filled address 15 is therefore never compared with a box that was
        ' skipped as blank or zero.
        If Ch2Address14Tone1MaskedTextBox.Text <> "    ." Then
            ' Zero is skipped. A CSng failure ends the method, though this is the last check.
            If CSng(Ch2Address14Tone1MaskedTextBox.Text) <> 0 Then
                ' Final comparison, address 14 against address 15.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch2Address14Tone1MaskedTextBox.Text, Ch2Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is call 300, the last single-tone comparison. With the 45 pair calls,
                    ' it completes the 345 helper calls made when every box is filled.
                    Ch2Address14Tone1MaskedTextBox.BackColor = Color.Red
                    Ch2Address15Tone1MaskedTextBox.BackColor = Color.Red
                    ' Once this flag is set, control falls through to End Try and the method
                    ' returns. The outer Catch runs only on an InvalidCastException.
                    General2ToneFrequencySeparationError = True
                End If
            End If
        End If
  
        Catch ex As System.InvalidCastException
            ' A tone box left holding text that does not read as a number stops the checks here.
            ' It counts as the page's exception error, whichever tone box called this.
            General2ToneFrequencyExceptionError = True
        End Try
    End Sub

#End Region

End Class
