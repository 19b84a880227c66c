Imports Microsoft.Win32.SafeHandles

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region "General"

    ''' <summary>
    ''' Checks every tone field of channel 1 against the others and marks any conflicts. Nothing is
    ''' returned. The outcome is the red box colours plus General1ToneFrequencySeparationError, or
    ''' General1ToneFrequencyExceptionError when a tone does not convert. The
    ''' flag is only ever set to True here and boxes are only ever turned red, never back to normal.
    ''' A caller that wants a fresh result must clear the flag and restore the colours before
    ''' calling. No check exits early, so one call marks every conflicting field, not just the first
    ''' one found.
    ''' </summary>
    Public Sub WholeChannel1ToneFrequencySeparationCheckOk()
        ' The one Try covers both passes and all 25 guards, and its only Catch takes
        ' System.InvalidCastException. Any other exception type leaves the sub and reaches the
        ' caller with General1ToneFrequencyExceptionError unchanged. When a cast fails, control
        ' jumps straight to the Catch, so every later comparison is skipped while colours and the
        ' separation flag already set stay as they are. Worked case, numbering second-pass calls 1
        ' to 300 in code order: bad text in address 3 Tone1 lets all 45 pair checks and calls 1 to
        ' 90 run, if those calls return normally, and then its guard throws, so calls 91 to 300
        ' never run.
        Try

        ' First pass. The two tones of each of addresses 1 to 10 are compared as one unit against
        ' the two tones of every later address. With 10 addresses that is 10 × 9 / 2 = 45
        ' comparisons, ending at address 9 against address 10. Addresses 11 to 15 take no part,
        ' because the call takes two tones per address and those addresses supply only Tone1. No
        ' blank or zero guard is applied in this pass. All four texts go straight to
        ' ToneFrequencyPairNotEqualCheckOK, so any handling of empty text is up to that function.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address1Tone2MaskedTextBox.Text, Ch1Address2Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text)) Then
            ' A failed pair check turns all four boxes red, so both addresses of the repeated pair
            ' are shown and not just one tone.
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
            ' ToneFrequencyPairNotEqualCheckOK yields one Boolean for all four texts, so the sub
            ' cannot tell which tone made it fail. Address 1 Tone2 is therefore coloured even when
            ' the failing condition involved Tone1 alone. The same holds for every box set in the
            ' 45 pair blocks.
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
            ' This pass runs before any guard, so a box still holding the blank text can turn red
            ' here if the pair call returns False for it. In the second pass the same blank box
            ' can still be compared, but only as the later argument, because its own block is
            ' skipped.
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
            ' The four colour writes are independent of one another and could run in any order.
            ' What matters is that they sit inside the same If as the flag, so whenever a pair
            ' check marks any box, the flag is also set.
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
            ' Setting the flag does not stop the sub. Later checks keep running and can mark more
            ' boxes. A box already red may be set red again by a later check, which changes
            ' nothing.
            General1ToneFrequencySeparationError = True
        End If

        ' Each pair comparison sends address 1's tones first and the later address's tones second,
        ' the same order used throughout this pass.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address1Tone2MaskedTextBox.Text, Ch1Address3Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text)) Then
            ' Comparison 2 of 45. Address 1's two boxes take part in nine pair checks, one against
            ' each of addresses 2 to 10. Either box can be set red by any of them, and its colour
            ' alone does not show which partner address was involved.
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
            ' Assigning True when the flag is already True changes nothing. The flag holds only
            ' whether at least one check failed. The sub keeps no count and no record of which
            ' check set it.
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 3 of 45. Each call reads the Text of the boxes afresh rather than holding
        ' values from earlier calls. The values stay the same through one run, because this sub
        ' writes only BackColor and never Text.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address1Tone2MaskedTextBox.Text, Ch1Address4Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text)) Then
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 4 of 45. Within each address the arguments go Tone1 then Tone2, for both the
        ' earlier and the later address. If the called function treats its four positions
        ' differently, swapping any two would change the outcome, so keep this order in every one
        ' of the 45 calls.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address1Tone2MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 5 of 45. Each pair block stands alone, and no earlier result decides whether
        ' this one runs. Deleting or moving one block changes only the boxes that block itself
        ' could mark.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address1Tone2MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 6 of 45. Worked case: if this check and comparison 2 both fail, address 1's
        ' two boxes are set red twice and those of addresses 3 and 7 once each. That leaves six
        ' red boxes and the flag True.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address1Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 7 of 45. Address 8 returns later as the leading address in comparisons 43 and
        ' 44, against addresses 9 and 10. Like each of addresses 1 to 10, it takes part in nine
        ' pair checks overall.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address1Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 8 of 45. A failure here and a separation failure between address 1 Tone1 and
        ' address 9 Tone1 in the second pass colour overlapping boxes. A red box may therefore
        ' carry marks from either pass.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address1Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 9 of 45, the last with address 1 leading. Address 1 appears in no later pair
        ' check, since pairs are only formed with a higher address and all nine are now done.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address1Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' From here the first field is address 2. Its pairing with address 1 was tested in the
        ' blocks above, so each pair of addresses appears only once in this pass.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text, Ch1Address3Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text)) Then
            ' Comparisons 10 to 17 lead with address 2, against addresses 3 to 10. Address 2
            ' already took part once as the later address in comparison 1, so it meets each other
            ' address from 1 to 10 exactly once.
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 11 of 45. The colour writes below never look at what a box holds. They depend
        ' only on the call's result, so a box of address 4 is marked the same way whether it holds
        ' a tone or the blank text.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text, Ch1Address4Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text)) Then
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 12 of 45. Each pair call reads four Text values, so the 45 calls of this pass
        ' read box text 180 times before the first guard is reached.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 17 of 45, the last led by address 2. The next block moves the lead to address
        ' 3, because address 2's pairings with higher addresses are now complete.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparisons 18 to 24 lead with address 3, against addresses 4 to 10. The number of
        ' checks per leading address drops by one each row: 9 for address 1, 8 for address 2, 7
        ' here, down to 1 for address 9. These add up to 45.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text, Ch1Address4Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text)) Then
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 24 of 45, closing address 3's row. Address 10 is only ever the later address
        ' in this pass, in comparisons 9, 17, 24, 30, 35, 39, 42, 44 and 45.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparisons 25 to 30 lead with address 4, against addresses 5 to 10. By now address 4
        ' has already met addresses 1, 2 and 3 as the later address, in comparisons 3, 11 and 18.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 30 of 45, closing address 4's row. Six of address 4's nine pair checks sit in
        ' this row, and the other three came earlier as the later address.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparisons 31 to 35 lead with address 5, against addresses 6 to 10. Address 5 met
        ' addresses 1 to 4 earlier, in comparisons 4, 12, 19 and 25.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 35 of 45, the last led by address 5. Exactly 35 of the 45 checks involve at
        ' least one of addresses 1 to 5. The remaining 10 are among addresses 6 to 10 alone.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparisons 36 to 39 lead with address 6, against addresses 7 to 10. Comparisons 36 to
        ' 45 together are the ten pairings among addresses 6 to 10.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 39 of 45, closing address 6's row. Worked case: if only this check fails,
        ' exactly four boxes are red after the first pass, those of addresses 6 and 10, and the
        ' flag is True.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparisons 40 to 42 lead with address 7, against addresses 8, 9 and 10. As everywhere
        ' in this pass, a failure does not stop the remaining pair checks from running.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 42 of 45, closing address 7's row. Only addresses 8, 9 and 10 are left to
        ' pair among themselves, which takes the three comparisons that follow.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparisons 43 and 44 lead with address 8, against addresses 9 and 10. Address 8's
        ' earlier seven pairings were made as the later address, in comparisons 7, 15, 22, 28, 33,
        ' 37 and 40.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' Comparison 44 of 45. Address 10's boxes may already be red from up to seven earlier pair
        ' checks, and setting them again changes nothing.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
            General1ToneFrequencySeparationError = True
        End If

        ' This is the 45th and last pair comparison, between addresses 9 and 10. The second pass
        ' that follows works on single tones rather than on address pairs.
        If Not (ToneFrequencyPairNotEqualCheckOK(Ch1Address9Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
            ' When comparison 45 fails, addresses 9 and 10 are coloured together. Control then
            ' moves to the first guard whatever the pair results were, since the first pass never
            ' returns early.
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' Assuming the flag was False on entry, it is True at this point only if at least one
            ' of the 45 pair checks failed, because nothing else in the sub has run yet.
            General1ToneFrequencySeparationError = True
        End If

        ' Every tone block below starts with this same guard. A field is skipped as unfilled when
        ' its text is exactly four spaces followed by a dot, or when its value reads as 0 (for
        ' example 0.0). AndAlso short-circuits, so CType is never reached for that blank text. Any
        ' other text that cannot convert to Single makes CType throw InvalidCastException. That
        ' ends the sub part-way, with earlier red marks and the flag already set. CType reads the
        ' text using the current culture's number format. Only the field named in the guard is
        ' screened. Its partner in each call below is passed as raw text, whether blank or zero.
        If Not (Ch1Address1Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address1Tone1MaskedTextBox.Text, Single) = 0) Then
            ' An address's own two tones are compared with ToneFrequencyNotEqualSeparationCheckOK,
            ' not with ToneFrequencySeparationCheckOK as used between addresses. This comparison
            ' exists only in the Tone1 block. If Tone1 is blank or zero, the address's two tones
            ' are never compared with each other, because the Tone2 block does not repeat it.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address1Tone2MaskedTextBox.Text)) Then
                ' Call 1 of the 300. A failure colours only address 1's two boxes, because both
                ' arguments belong to the one address under test. No other address is marked by
                ' this call.
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                ' Worked case: with address 1 Tone1 filled and Tone2 blank, this call still runs.
                ' Whether a blank Tone2 makes it fail rests entirely on
                ' ToneFrequencyNotEqualSeparationCheckOK.
                General1ToneFrequencySeparationError = True
            End If

            ' Each field is compared only with fields after it: Tone2 of its own address, then
            ' both tones of every higher address up to 10, then Tone1 of addresses 11 to 15. This
            ' tests every pair of fields exactly once. A pair is therefore skipped whenever its
            ' earlier field is blank or zero, whatever the later field holds. Worked count: 25
            ' fields (ten addresses with two tones, five with one) give 25 × 24 / 2 = 300
            ' comparisons in this second pass. This block makes 24 of them: 1 own pair, 18 against
            ' addresses 2 to 10, and 5 against addresses 11 to 15.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address2Tone1MaskedTextBox.Text)) Then
                ' A failed separation check marks only the two fields that were compared. Other
                ' fields of the same addresses keep whatever colour they already had.
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                ' Call 2 of 300. The write to address 2 Tone1 does not check that box's content.
                ' If the call returns False, the box turns red even when it holds the blank text.
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 3 of 300. For each two-tone address the leading field meets Tone1 and then
            ' Tone2, so addresses 2 to 10 supply 18 of this block's 24 calls in that alternating
            ' order.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 4 of 300. Each call marks at most two boxes, so a failure here cannot colour
            ' address 3 Tone2. That box turns red only from a call that names it.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address3Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 6 of 300. Worked case: with address 1 Tone1 filled and every other box blank,
            ' all 24 calls of this block run, each against a blank partner. The 23 later guards
            ' all skip, so the second pass makes exactly 24 calls.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address4Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 8 of 300. The pair pass already compared addresses 1 and 5 as whole units in
            ' comparison 4. This call and calls 9, 31 and 32 test their single tones, so the two
            ' passes can mark the same boxes for different reasons.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 10 of 300. Address 6 Tone1 is compared with address 1 Tone1 only here. Address
            ' 6's own block looks only at fields after it and never back to address 1.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 12 of 300. If address 1 Tone1 reads as zero, this call and the other 23 of the
            ' block are skipped. The pair pass has still compared addresses 1 and 7 in comparison
            ' 6 regardless.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 14 of 300. Earlier results in the block have no effect here. Once the guard
            ' passes, the block always makes all 24 of its calls.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 16 of 300. This pass may colour a box that the pair pass left alone, and the
            ' reverse. The two passes use different functions on different groupings of the same
            ' texts.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 18 of 300. Address 10 Tone1 is the last Tone1 field that address 1 Tone1 meets
            ' among the two-tone addresses. Address 10 Tone2 follows in call 19, then the
            ' single-tone addresses.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 19 of 300, the last call of this block that reaches a two-tone address. The
            ' five remaining calls all go to addresses 11 to 15.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Addresses 11 to 15 have only a Tone1 field in this check. From here to the end of
            ' the block, each of them is compared once, against Tone1 alone, always with
            ' ToneFrequencySeparationCheckOK.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                ' Call 20 of 300. Address 11 Tone1 is the later argument here. It is never
                ' compared with address 1 Tone1 again, because address 11's own block only looks
                ' at addresses 12 to 15.
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 21 of 300. Addresses 11 to 15 each meet all 20 tone fields of addresses 1 to 10
            ' through ToneFrequencySeparationCheckOK. That comes to 100 calls in total if every
            ' leading guard passes.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 22 of 300. A blank address 13 is still passed in, so whether it fails here
            ' depends only on how ToneFrequencySeparationCheckOK handles that text.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 23 of 300. An InvalidCastException raised inside ToneFrequencySeparationCheckOK
            ' would reach the same Catch as a failed guard cast. The rest of the sub would then be
            ' skipped in the same way.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 24 of 300, the end of address 1 Tone1's block. Address 15 Tone1 is never the
            ' first argument anywhere. It has no guard of its own and is tested from every earlier
            ' field's block that passes.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                ' If this block found any failure, the flag is already True before address 1
                ' Tone2's guard is read. That guard runs whatever the outcome here.
                General1ToneFrequencySeparationError = True
            End If
        End If

        ' This block has no own-pair comparison, because Tone1 against Tone2 of address 1 sits in
        ' the Tone1 block above. It starts with address 2 and makes 23 comparisons: 18 against
        ' both tones of addresses 2 to 10, and 5 against Tone1 of addresses 11 to 15.
        If Not (Ch1Address1Tone2MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address1Tone2MaskedTextBox.Text, Single) = 0) Then
            ' Call 25 of 300. This block depends only on address 1 Tone2's own guard. With Tone1
            ' blank and Tone2 filled, these 23 calls still run even though calls 1 to 24 were
            ' skipped.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address2Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 26 of 300. Address 1 Tone2 meets both tones of address 2 here, just as Tone1
            ' did in calls 2 and 3. All four cross pairings of addresses 1 and 2 are covered
            ' across the two blocks.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address3Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address4Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 31 of 300. Across this block and the previous one, addresses 1 and 5 are paired
            ' tone by tone four times, in calls 8, 9, 31 and 32.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 37 of 300. A red address 8 Tone1 box may come from this call, from call 14
            ' against address 1 Tone1, or from any other of its 24 second-pass calls.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 42 of 300, the last of this block to reach a two-tone address. The five calls
            ' after it go to addresses 11 to 15.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 43 of 300. Address 1 Tone2 faces addresses 11 to 15 with the same function that
            ' Tone1 used in calls 20 to 24, so both tones of address 1 meet these five addresses
            ' under one rule.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 47 of 300, closing address 1's two blocks. Together they account for 47 of the
            ' 300 calls, the most of any address, because every other field comes after address 1.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address1Tone2MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If
        End If

        ' Address 2 Tone1 block. Pairs with address 1 were already tested from address 1's blocks,
        ' so comparisons start at address 3. 22 comparisons: 1 own pair, 16 against both tones of
        ' addresses 3 to 10, and 5 against addresses 11 to 15.
        If Not (Ch1Address2Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address2Tone1MaskedTextBox.Text, Single) = 0) Then
            ' As with address 1, the own-pair comparison for address 2 runs only when Tone1 passes
            ' the guard.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text)) Then
                ' Call 48 of 300, address 2's own pair. On failure address 2 Tone2 is coloured
                ' with Tone1, even though Tone2's own guard has not yet been read. That guard
                ' comes in the next block.
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 49 of 300. From address 2 onward, no call looks back at address 1, so this run
            ' starts at address 3 Tone1.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address3Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address4Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 57 of 300. A zero in address 7 Tone1 skips only address 7 Tone1's own block. It
            ' does not stop this call, and address 7 Tone1 can still be coloured red here.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 64 of 300, closing address 2 Tone1's run over the two-tone addresses. Sixteen
            ' calls, 49 to 64, covered addresses 3 to 10.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 65 of 300. Every block of addresses 1 to 10 ends with addresses 11 to 15 in
            ' ascending order, so each of those blocks ends with the same five partners.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 69, the last of address 2 Tone1's block. Address 2 Tone2's guard is read next
            ' whatever happens here. A conversion failure there would end the sub with calls 70 to
            ' 300 unrun.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 2 Tone2 block. 21 comparisons: 16 against both tones of addresses 3 to 10, and 5
        ' against addresses 11 to 15. Its own Tone1 pair was tested in the previous block.
        If Not (Ch1Address2Tone2MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address2Tone2MaskedTextBox.Text, Single) = 0) Then

            ' Call 70 of 300. Like address 1 Tone2's block, this one depends only on its own
            ' guard. It can therefore run even when address 2 Tone1's block was skipped.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address3Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address4Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 77 of 300. Address 6 Tone2 is compared with address 2 Tone2 only here. Neither
            ' block of address 6 looks back to address 2.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 85 of 300, the last two-tone partner of address 2 Tone2. Calls 70 to 85 have
            ' covered both tones of addresses 3 to 10.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 86 of 300. If all four leading guards passed, addresses 11 to 15 have each now
            ' been compared with four tone fields, those of addresses 1 and 2.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 90 of 300, closing address 2. Addresses 1 and 2 together account for calls 1 to
            ' 90, close to a third of the 300.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address2Tone2MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 3 Tone1 block. 20 comparisons: 1 own pair, 14 against both tones of addresses 4
        ' to 10, and 5 against addresses 11 to 15.
        If Not (Ch1Address3Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address3Tone1MaskedTextBox.Text, Single) = 0) Then

            ' Call 91 of 300, address 3's own pair. From here on, each Tone1 block opens with its
            ' own-pair call, then the tones of higher two-tone addresses, then the five
            ' single-tone addresses.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 92 of 300. A failure marks address 3 Tone1 and address 4 Tone1 only. The Tone2
            ' boxes of both addresses are left to whatever other calls decide.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address4Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 104 of 300. Address 10 Tone1 meets address 3 Tone1 here and address 3 Tone2 in
            ' call 123, but only if each of those leading fields passes its own guard.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 106 of 300. The five single-tone calls that close this block mirror those in
            ' every earlier block, and each runs without any check on its partner's content.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 110, closing address 3 Tone1's block. Address 3 Tone2's guard is read next, and
            ' its block runs or is skipped on that guard alone.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 3 Tone2 block. 19 comparisons: 14 against both tones of addresses 4 to 10, and 5
        ' against addresses 11 to 15.
        If Not (Ch1Address3Tone2MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address3Tone2MaskedTextBox.Text, Single) = 0) Then

            ' Call 111 of 300. Address 3 Tone2 is the earlier argument in 19 calls and the later
            ' argument in 5. Those 5 come from address 1's two blocks, address 2's two blocks and
            ' address 3 Tone1's own-pair call.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address4Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 119 of 300. A failure here colours address 3 Tone2 and address 8 Tone1 only.
            ' Address 8's own-pair result and its other tone are unaffected.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 125 of 300. This is the first of address 3 Tone2's five single-tone calls, each
            ' with the same function used for every comparison between addresses 1 to 10 and
            ' addresses 11 to 15.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 129, closing address 3. Addresses 1 to 3 together account for calls 1 to 129.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address3Tone2MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 4 Tone1 block. 18 comparisons: 1 own pair, 12 against both tones of addresses 5
        ' to 10, and 5 against addresses 11 to 15.
        If Not (Ch1Address4Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address4Tone1MaskedTextBox.Text, Single) = 0) Then
            ' Call 130 of 300, address 4's own pair. A zero or blank in address 4 Tone1 skips this
            ' call along with calls 131 to 147.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 131 of 300. Address 4 Tone1's run over higher two-tone addresses is 12 calls
            ' long, 131 to 142, two for each of addresses 5 to 10.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 143 of 300. Address 11 Tone1 has now been compared, at most, with the tone
            ' fields of addresses 1 to 3 and with address 4 Tone1.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 147, closing address 4 Tone1's block. Whether or not this block ran, address 4
            ' Tone2's guard is evaluated next.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If
        End If

        ' Address 4 Tone2 block. 17 comparisons: 12 against both tones of addresses 5 to 10, and 5
        ' against addresses 11 to 15.
        If Not (Ch1Address4Tone2MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address4Tone2MaskedTextBox.Text, Single) = 0) Then

            ' Call 148 of 300. This block depends only on address 4 Tone2's own guard. Worked
            ' case: Tone1 zero and Tone2 filled skips calls 130 to 147 but runs calls 148 to 164.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address5Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 155 of 300. Address 8 Tone2 can be marked here even if it is blank, because
            ' only address 4 Tone2 was screened before this call.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 160 of 300. By this point up to eight tone fields, both tones of addresses 1 to
            ' 4, have each been compared with address 11 Tone1.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 164, closing address 4. Addresses 1 to 4 together account for calls 1 to 164,
            ' more than half of the 300.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address4Tone2MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If
        End If

        ' Address 5 Tone1 block. 16 comparisons: 1 own pair, 10 against both tones of addresses 6
        ' to 10, and 5 against addresses 11 to 15.
        If Not (Ch1Address5Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address5Tone1MaskedTextBox.Text, Single) = 0) Then

            ' Call 165 of 300, address 5's own pair. On failure both of address 5's boxes are
            ' coloured, whichever of the two tones the called function objected to.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 166 of 300. Address 5 Tone1's run over two-tone addresses covers addresses 6 to
            ' 10, ten calls from 166 to 175.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 176 of 300. The five single-tone calls here are made whatever the two-tone
            ' calls before them returned.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 180, closing address 5 Tone1's block. Worked case: Tone1 filled and Tone2 blank
            ' runs calls 165 to 180, including the own-pair call with a blank Tone2, and then
            ' skips calls 181 to 195.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If
        End If

        ' Address 5 Tone2 block. 15 comparisons: 10 against both tones of addresses 6 to 10, and 5
        ' against addresses 11 to 15.
        If Not (Ch1Address5Tone2MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address5Tone2MaskedTextBox.Text, Single) = 0) Then

            ' Call 181 of 300. Address 5 Tone2 leads in 15 calls, 181 to 195. It is the later
            ' argument in 9 calls, coming from addresses 1 to 4 and address 5 Tone1.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address6Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 189 of 300. Address 10 Tone1 faces address 5 Tone2 here, and separately it
            ' faced address 5 Tone1 in call 174.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 191 of 300. Addresses 11 to 15 appear in every block from address 1 Tone1 to
            ' address 10 Tone2, so each of them is a later argument in 20 calls under
            ' ToneFrequencySeparationCheckOK.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 195, closing address 5. Calls 196 to 300 are left, all led by fields of
            ' addresses 6 to 14.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address5Tone2MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If
        End If

        ' Address 6 Tone1 block. 14 comparisons: 1 own pair, 8 against both tones of addresses 7
        ' to 10, and 5 against addresses 11 to 15.
        If Not (Ch1Address6Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address6Tone1MaskedTextBox.Text, Single) = 0) Then

            ' Call 196 of 300, address 6's own pair. This is the sixth of the ten own-pair calls,
            ' each made from its address's Tone1 block and never from the Tone2 block.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 197 of 300. Address 6 Tone1 meets both tones of addresses 7 to 10 in calls 197
            ' to 204.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 205 of 300. Single-tone partners begin here for address 6 Tone1, and the order
            ' matches every other block: address 11 first, address 15 last.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 209, closing address 6 Tone1's block. A conversion failure in the next guard
            ' would leave calls 210 to 300 unrun.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 6 Tone2 block. 13 comparisons: 8 against both tones of addresses 7 to 10, and 5
        ' against addresses 11 to 15.
        If Not (Ch1Address6Tone2MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address6Tone2MaskedTextBox.Text, Single) = 0) Then

            ' Call 210 of 300. Address 6 Tone2 leads 13 calls, from 210 to 222. As the later
            ' argument it has already met 11 fields, those of addresses 1 to 5 and address 6
            ' Tone1.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address7Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 216 of 300. A red address 10 Tone1 box cannot be traced to this call alone,
            ' because that field takes part in 24 second-pass calls and up to 9 pair checks.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 218 of 300. Five calls, 218 to 222, compare address 6 Tone2 with addresses 11
            ' to 15, and each can colour only those two boxes.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 222, closing address 6. Addresses 7 to 14 lead the remaining 78 calls.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address6Tone2MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If
        End If

        ' Address 7 Tone1 block. 12 comparisons: 1 own pair, 6 against both tones of addresses 8
        ' to 10, and 5 against addresses 11 to 15.
        If Not (Ch1Address7Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address7Tone1MaskedTextBox.Text, Single) = 0) Then

            ' Call 223 of 300, address 7's own pair. If address 7 Tone1 is blank, this call is
            ' skipped even if Tone2 is filled, so the two tones of address 7 are never compared in
            ' this pass.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 224 of 300. Address 7 Tone1 meets both tones of addresses 8 to 10 in calls 224
            ' to 229.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 230 of 300. This starts the five single-tone calls of address 7 Tone1, 230 to
            ' 234.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 234, closing address 7 Tone1's block. The next guard is address 7 Tone2's and
            ' is read whether or not this block ran.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 7 Tone2 block. 11 comparisons: 6 against both tones of addresses 8 to 10, and 5
        ' against addresses 11 to 15.
        If Not (Ch1Address7Tone2MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address7Tone2MaskedTextBox.Text, Single) = 0) Then

            ' Call 235 of 300. Address 7 Tone2 leads 11 calls, from 235 to 245. It is the later
            ' argument in 13 calls: twelve from addresses 1 to 6 and one from address 7 Tone1's
            ' own pair.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone2MaskedTextBox.Text, Ch1Address8Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone2MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone2MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 239 of 300. Address 10 Tone1 has now possibly been tested against 13 earlier
            ' fields in this pass, and more calls involving it follow.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone2MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 241 of 300. The five single-tone calls of this block run only if address 7
            ' Tone2 passed its guard, like the six before them.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone2MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone2MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone2MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone2MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 245, closing address 7. Addresses 8, 9, 10 and 11 to 14 lead the last 55 calls.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address7Tone2MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If
        End If

        ' Address 8 Tone1 block. 10 comparisons: 1 own pair, 4 against both tones of addresses 9
        ' and 10, and 5 against addresses 11 to 15.
        If Not (Ch1Address8Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address8Tone1MaskedTextBox.Text, Single) = 0) Then

            ' Call 246 of 300, address 8's own pair. A failure here colours both of address 8's
            ' boxes. Those boxes may also be red from first-pass comparisons 7, 15, 22, 28, 33,
            ' 37, 40, 43 and 44.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text)) Then
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 247 of 300. Address 8 Tone1 meets both tones of addresses 9 and 10 in calls 247
            ' to 250.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 251 of 300. The five single-tone calls here are made with address 8 Tone1 as
            ' the first argument, as in every block: the earlier field always comes first.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 255, closing address 8 Tone1's block. Address 8 Tone2's guard follows, and its
            ' block can run even if this one was skipped.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If
        End If

        ' Address 8 Tone2 block. 9 comparisons: 4 against both tones of addresses 9 and 10, and 5
        ' against addresses 11 to 15.
        If Not (Ch1Address8Tone2MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address8Tone2MaskedTextBox.Text, Single) = 0) Then

            ' Call 256 of 300. Address 8 Tone2 leads 9 calls, from 256 to 264, and was the later
            ' argument in 15 earlier calls.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone2MaskedTextBox.Text, Ch1Address9Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone2MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 259 of 300, the last of this block to reach a two-tone address.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone2MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 260 of 300. Calls 260 to 264 compare address 8 Tone2 with the five single-tone
            ' addresses.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone2MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone2MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone2MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone2MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 264, closing address 8. Worked case: if only addresses 8 to 15 are filled, the
            ' second pass makes 36 calls, 246 to 264 and 265 to 281, plus... the blocks for
            ' addresses 9 to 14 that follow, all counted from their own guards.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address8Tone2MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 9 Tone1 block. 8 comparisons: 1 own pair, 2 against both tones of address 10,
        ' and 5 against addresses 11 to 15.
        If Not (Ch1Address9Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address9Tone1MaskedTextBox.Text, Single) = 0) Then

            ' Call 265 of 300, address 9's own pair. As with every own pair, both boxes turn red
            ' on failure and nothing else is marked.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address9Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text)) Then
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 266 of 300. Address 9 Tone1 meets address 10 Tone1 here and address 10 Tone2 in
            ' call 267. These are its only two-tone partners left.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone1MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 268 of 300. The single-tone calls for address 9 Tone1 run from 268 to 272.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone1MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone1MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 272, closing address 9 Tone1's block. Address 9 Tone2's guard is read next.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 9 Tone2 block. 7 comparisons: 2 against both tones of address 10, and 5 against
        ' addresses 11 to 15.
        If Not (Ch1Address9Tone2MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address9Tone2MaskedTextBox.Text, Single) = 0) Then

            ' Call 273 of 300. Address 9 Tone2 leads 7 calls, from 273 to 279. It is the later
            ' argument in 17, the most of any field in addresses 1 to 9 except the address 10
            ' fields.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone2MaskedTextBox.Text, Ch1Address10Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 274 of 300, the last time address 10 Tone2 appears as a later argument. From
            ' here on it only leads, in calls 286 to 290.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone2MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 275 of 300. Address 9 Tone2 meets addresses 11 to 15 in calls 275 to 279.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone2MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone2MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone2MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone2MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 279, closing address 9. Only addresses 10 and 11 to 14 lead the remaining 21
            ' calls.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address9Tone2MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 10 Tone1 block. 6 comparisons: 1 own pair and 5 against addresses 11 to 15. No
        ' higher address has two tones, so nothing else comes between them.
        If Not (Ch1Address10Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address10Tone1MaskedTextBox.Text, Single) = 0) Then

            ' Call 280 of 300, the tenth and last own-pair call. Address 10 Tone2 is passed as raw
            ' text, and its own block comes next under its own guard.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address10Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text)) Then
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 281 of 300. Address 10 Tone1 has no two-tone address after it, so its block
            ' goes straight from the own pair to the single-tone addresses.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address10Tone1MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address10Tone1MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address10Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address10Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 285, closing address 10 Tone1's block. Address 10 Tone1 is the earlier argument
            ' in 6 calls and the later argument in 18.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address10Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address10Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 10 Tone2 block. 5 comparisons, all against Tone1 of addresses 11 to 15. This is
        ' the last block that uses ToneFrequencySeparationCheckOK.
        If Not (Ch1Address10Tone2MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address10Tone2MaskedTextBox.Text, Single) = 0) Then

            ' Call 286 of 300. Address 10 Tone2 leads 5 calls, from 286 to 290, and was the later
            ' argument in 19 calls, one from every field before it.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address10Tone2MaskedTextBox.Text, Ch1Address11Tone1MaskedTextBox.Text)) Then
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address10Tone2MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address10Tone2MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            If Not (ToneFrequencySeparationCheckOK(Ch1Address10Tone2MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 290 of 300, the last of the 280 ToneFrequencySeparationCheckOK calls. Every
            ' remaining call, 291 to 300, uses ToneFrequencyNotEqualSeparationCheckOK.
            If Not (ToneFrequencySeparationCheckOK(Ch1Address10Tone2MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address10Tone2MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                ' With this flag write, every comparison that pairs a field of addresses 1 to 10
                ' with any other field has been made, subject to the guards.
                General1ToneFrequencySeparationError = True
            End If
        End If

        ' Address 11 block. From here on, the fields compared are single tones, and each is tested
        ' only against the Tone1 of higher addresses up to 15. Pairs with addresses 1 to 10 were
        ' already tested from those addresses' blocks.
        If Not (Ch1Address11Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address11Tone1MaskedTextBox.Text, Single) = 0) Then

            ' Among addresses 11 to 15, each comparison uses
            ' ToneFrequencyNotEqualSeparationCheckOK, the same check used between one address's
            ' two tones. Comparisons of addresses 1 to 10 against these five use
            ' ToneFrequencySeparationCheckOK instead. Keep the two kinds apart if calls are moved
            ' or rearranged. This block makes 4 comparisons, against addresses 12 to 15.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address11Tone1MaskedTextBox.Text, Ch1Address12Tone1MaskedTextBox.Text)) Then
                ' Call 291 of 300. This is the first of the ten calls among addresses 11 to 15.
                ' With the ten own-pair calls, they make up the 20 calls to
                ' ToneFrequencyNotEqualSeparationCheckOK.
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                ' At this point address 11 Tone1 has been compared with every field before it that
                ' passed its guard, and with address 12 Tone1 here.
                General1ToneFrequencySeparationError = True
            End If

            ' Same check as the line above, applied to address 13. A failure marks only the two
            ' single-tone fields involved.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address11Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                ' Call 292 of 300. A failure here cannot colour address 12, because only the two
                ' named boxes are written.
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 293 of 300. If address 11 Tone1 is blank or zero, calls 291 to 294 are all
            ' skipped. Address 14 is still compared with address 11 from nowhere else, since pairs
            ' are only tested from the earlier field.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address11Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 294 of 300, closing address 11's block. Address 15 Tone1 has now possibly met
            ' 21 of its 24 partners.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address11Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address11Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 12 block. 3 comparisons, against addresses 13 to 15. Pairs with address 11 were
        ' tested in the previous block and only run when address 11 passed its guard.
        If Not (Ch1Address12Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address12Tone1MaskedTextBox.Text, Single) = 0) Then

            ' Call 295 of 300. Address 12 leads calls 295 to 297. It was the later argument in 21
            ' earlier calls: 20 from addresses 1 to 10 and 1 from address 11.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address12Tone1MaskedTextBox.Text, Ch1Address13Tone1MaskedTextBox.Text)) Then
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 296 of 300. As in every single-tone block, a failure colours the two
            ' single-tone boxes named in the call and nothing else.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address12Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 297 of 300, closing address 12's block. Addresses 13 and 14 lead the three
            ' calls that remain.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address12Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address12Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

        End If

        ' Address 13 block. 2 comparisons, against addresses 14 and 15.
        If Not (Ch1Address13Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address13Tone1MaskedTextBox.Text, Single) = 0) Then
            ' Call 298 of 300. Address 13 leads only two calls. All its other comparisons were
            ' made from earlier fields' blocks and depended on those fields' guards.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address13Tone1MaskedTextBox.Text, Ch1Address14Tone1MaskedTextBox.Text)) Then
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If

            ' Call 299 of 300. A blank address 15 is still passed here if address 13 passed its
            ' guard, and it can be marked red if the call returns False.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address13Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address13Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                General1ToneFrequencySeparationError = True
            End If
        End If

        ' This is the last comparison of the second pass: address 14 Tone1 against address 15
        ' Tone1. Address 15 has no block of its own, because every pair that includes it has
        ' already been tested from the earlier field's block.
        If Not (Ch1Address14Tone1MaskedTextBox.Text = "    .") AndAlso Not (CType(Ch1Address14Tone1MaskedTextBox.Text, Single) = 0) Then
            ' Call 300 of 300. Worked case: if only address 14 Tone1 and address 15 Tone1 are
            ' filled, this is the only second-pass call that runs, since every other guard sees
            ' blank text and skips.
            If Not (ToneFrequencyNotEqualSeparationCheckOK(Ch1Address14Tone1MaskedTextBox.Text, Ch1Address15Tone1MaskedTextBox.Text)) Then
                Ch1Address14Tone1MaskedTextBox.BackColor = Color.Red
                Ch1Address15Tone1MaskedTextBox.BackColor = Color.Red
                ' After this write, the Try ends normally. The sub returns with
                ' General1ToneFrequencyExceptionError unchanged, and the separation flag holds
                ' whether any of the first-pass or second-pass checks failed.
                General1ToneFrequencySeparationError = True
            End If
        End If

        Catch ex As System.InvalidCastException
            ' A tone box left holding text that does not read as a number stops the checks here.
            ' It counts as the page's exception error, whichever tone box called this.
            General1ToneFrequencyExceptionError = True
        End Try
    End Sub

#End Region

End Class
