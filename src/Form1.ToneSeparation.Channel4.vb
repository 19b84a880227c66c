' Compares the channel 4 tone entries with one another, paints the boxes in any failed comparison
' red and raises a form-level flag. The Text of each masked box goes unconverted into comparison
' functions declared elsewhere in Form1. Only their Boolean answer decides what changes, together
' with a CSng test that skips blank or zero boxes. Two Boolean fields of the form carry the
' result: one for failed comparisons and one for text that will not convert. Each block reads the
' boxes afresh, so colours painted earlier in a run never feed into later comparisons.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checks every tone entered for channel 4 in two passes. The first pass makes sure no two of
    ''' addresses 1 to 10 carry the same tone pair. The second makes sure individual tones stand far
    ''' enough apart across addresses 1 to 15. Nothing is returned: the outcome lives only in the
    ''' BackColor of the fields and in General4ToneFrequencySeparationError, or in
    ''' General4ToneFrequencyExceptionError when a tone does not convert. This method only ever
    ''' turns fields red and sets the flag to True, and never sets either back. A passing run
    ''' therefore leaves any earlier marks in place, so a caller that wants a fresh result has to
    ''' restore the colours and clear the flag before calling. There is no early exit, so every
    ''' conflicting field is marked in one run and the order of the checks does not change the
    ''' outcome. One full run makes 45 pair calls and 300 single-tone calls. It reads and writes
    ''' control properties, so it has to run on the thread that owns the form.
    ''' </summary>
    Sub WholeChannel4ToneFrequencySeparationCheckOk()
        ' The Catch names only InvalidCastException, so any other exception type raised inside
        ' this Try leaves the method uncaught and reaches the caller. No Finally follows, and
        ' nothing undoes colours or flag values written before the failing line.
        Try

        ' Pair pass, call 1 of 45. Each of addresses 1 to 9 is matched with every higher address
        ' up to 10, with the lower address's two tones always in the first two arguments. Address
        ' i therefore makes 10 − i calls, 9 of them here for address 1. Unlike the single-tone
        ' pass, no blank or zero test guards these calls. A blank pair reaches
        ' ToneFrequencyPairNotEqualCheckOK as it stands, and that function decides how it is
        ' judged.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address1Tone2MaskedTextBox.Text, Ch4Address2Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text) = False Then
            ' A failed pair paints all four boxes of both addresses, because the comparison was
            ' made on the two tones together and the code does not single out one of them. Setting
            ' BackColor is idempotent, so a box already red from an earlier block stays red.
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
            ' Every failing branch in the method sets this same flag. After the run it says only
            ' that something failed, not which check or how many times; the red boxes are the only
            ' record of where.
            General4ToneFrequencySeparationError = True
        End If

        ' Call 2: address 1 against address 3. Address 2 plays no part in it, so if only this call
        ' returns False, the boxes of addresses 1 and 3 turn red while address 2's keep their
        ' colour.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address1Tone2MaskedTextBox.Text, Ch4Address3Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text) = False Then
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 3: address 1 against address 4. The first two arguments stay address 1's Tone1 and
        ' Tone2 for all nine calls of this row; only the partner's two boxes move up one address
        ' per block.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address1Tone2MaskedTextBox.Text, Ch4Address4Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text) = False Then
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 4: address 1 against address 5. Example: if the calls for 1 with 3, 1 with 5 and
        ' later 3 with 5 all return False, the six boxes of those addresses end red. The flag is
        ' set three times but ends True, as it would after one failure.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address1Tone2MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 5: address 1 against address 6. Every block reads the Text properties afresh, so a
        ' box edited between two runs is compared with its new text; no value from an earlier
        ' block is kept for reuse.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address1Tone2MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 6: address 1 against address 7. This pass contains no CSng, so unreadable text in
        ' any of the four boxes cannot end the method here; the texts reach the pair function
        ' unconverted.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address1Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 7: address 1 against address 8. Each of addresses 1 to 10 appears in nine pair
        ' blocks, one with each other address. For address 8 these are this call, the matching
        ' calls in the rows of addresses 2 to 7, and its own two calls with 9 and 10.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address1Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 8: address 1 against address 9. Each block reads four Text properties, so a full
        ' pair pass makes 180 reads, all of them before the first CSng further down.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address1Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 9 closes address 1's row. No box of addresses 11 to 15 is read in this pass; those
        ' boxes are checked only by the single-tone pass further down.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address1Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 10 opens address 2's row of eight calls, against addresses 3 to 10. Address 2 with
        ' address 1 is not repeated, since address 1's row already made that call with address 1
        ' in front.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text, Ch4Address3Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text) = False Then
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 11: address 2 against address 4. Address 2's boxes can be painted from nine pair
        ' blocks in all: call 1 from address 1's row and the eight calls of this row.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text, Ch4Address4Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text) = False Then
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 12: address 2 against address 5. The four assignments below paint address 2 first
        ' and the partner second. Their order has no effect, since each sets a separate box to the
        ' same colour.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 13: address 2 against address 6. A red box says only that at least one pair block
        ' naming its address failed. If address 2 fails against both 4 and 6, its boxes are red
        ' for two reasons while those of 4 and 6 are red for one each, and the colours cannot tell
        ' these apart.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 14: address 2 against address 7. If all ten addresses are blank, this call and the
        ' other 44 still run; the pass has no shortcut for blank boxes.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 15: address 2 against address 8. The pair pass never compares the two tones of one
        ' address with each other. That check is made only in the single-tone pass, by
        ' ToneFrequencyNotEqualSeparationCheckOK in each Tone1 block.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 16: address 2 against address 9. If the single-tone pass later stops on unreadable
        ' text, the marks made by this and the other pair blocks remain, because the pair pass
        ' finishes before any conversion is tried.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 17 closes address 2's row with address 10. The first two rows make 9 + 8 = 17
        ' calls, leaving 28 for rows 3 to 9.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 18 opens address 3's row of seven, against addresses 4 to 10. Address 3's pairings
        ' with addresses 1 and 2 were made in calls 2 and 10.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text, Ch4Address4Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text) = False Then
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 19: address 3 against address 5. Address 5's boxes have now been named in three
        ' pair blocks, with addresses 1, 2 and 3, in calls 4, 12 and this one.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 20: address 3 against address 6. The code fixes the call order, lower address first
        ' and partners in rising order, so the same box texts always lead to the same calls in the
        ' same sequence.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 21: address 3 against address 7. Address 7 is named here for the third time, after
        ' calls 6 and 14.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 22: address 3 against address 8, after calls 7 and 15 with addresses 1 and 2.
        ' Address 8's boxes can thus be painted from three different rows before its own row
        ' begins.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 23: address 3 against address 9, the third pair block naming address 9 after calls
        ' 8 and 16.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 24 closes address 3's row with address 10. Rows 1 to 3 have now made 9 + 8 + 7 = 24
        ' calls.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 25 opens address 4's row of six, against addresses 5 to 10. Address 4 met addresses
        ' 1, 2 and 3 in calls 3, 11 and 18.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
            Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 26: address 4 against address 6. A failure here sets four boxes and the separation
        ' flag; none of these blocks reads or changes General4ToneFrequencyExceptionError.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
            Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 27: address 4 against address 7. Address 7 is named here for the fourth time, after
        ' calls 6, 14 and 21.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
            Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 28: address 4 against address 8. Address 8 was named before in calls 7, 15 and 22.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
            Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 29: address 4 against address 9. Address 9 appears in calls 8, 16, 23, this one,
        ' 34, 38, 41, 43 and 45, nine in all.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
            Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 30 closes address 4's row with address 10. Two thirds of the 45 pair calls are done
        ' at this point.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
            Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 31 opens address 5's row of five, against addresses 6 to 10. With this row address
        ' 5 completes its nine pair blocks: four as partner in rows 1 to 4 and five here.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
            Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 32: address 5 against address 7. Every write in these blocks goes to BackColor or
        ' the flag and no Text is changed, so later blocks see exactly what was entered.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
            Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 33: address 5 against address 8. Address 8 has now been named in five pair blocks:
        ' calls 7, 15, 22, 28 and this one.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
            Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 34: address 5 against address 9, address 9's fifth pair block.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
            Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 35 closes address 5's row with address 10. Ten pair calls remain, for rows 6 to 9.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
            Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 36 opens address 6's row of four, against addresses 7 to 10. Its meetings with
        ' addresses 1 to 5 were calls 5, 13, 20, 26 and 31.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
            Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 37: address 6 against address 8, the sixth pair block that names address 8.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
            Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 38: address 6 against address 9, address 9's sixth pair block.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
            Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 39 closes address 6's row. Address 10 has now been named in six rows.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
            Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 40 opens address 7's row of three, against addresses 8, 9 and 10.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
            Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 41: address 7 against address 9.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
            Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 42 closes address 7's row with address 10.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
            Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 43 opens address 8's row of two, against addresses 9 and 10.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
            Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 44: address 8 against address 10, the second and last call of address 8's row.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
            Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Call 45 is the only call in address 9's row and the last of the pass. Address 10 never
        ' opens a row, having no higher partner within 1 to 10. It takes part as the partner in
        ' nine calls, one from each of rows 1 to 9.
        If ToneFrequencyPairNotEqualCheckOK(Ch4Address9Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
            Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
            General4ToneFrequencySeparationError = True
        End If

        ' Single-tone pass. Each tone field of addresses 1 to 14 is compared only with tones of
        ' higher-numbered addresses, so every pair of fields is looked at once. A field whose text
        ' is exactly four spaces followed by a dot is treated as empty, and all of its comparisons
        ' are skipped. This test has to stay ahead of the CSng below, so CSng only sees text that
        ' is not this pattern. Any other text that CSng cannot read as a number raises
        ' InvalidCastException. It is caught only at the end of this method, so the remaining checks
        ' do not run and the marks set so far stay as they are.
        If Ch4Address1Tone1MaskedTextBox.Text <> "    ." Then
            ' When CSng yields 0, for instance from a box whose digits are all zeros, the whole
            ' block is skipped just as for a blank box. Address 1 Tone1 has no lower address to
            ' name it as a partner, so a zero here means it is never compared in this pass. CSng
            ' parses under the current culture, so the decimal separator it accepts follows the
            ' machine's regional settings.
            If CSng(Ch4Address1Tone1MaskedTextBox.Text) <> 0 Then
                ' Tone1 blocks of addresses 1 to 10 open with this call on the address's own two
                ' tones. It uses ToneFrequencyNotEqualSeparationCheckOK, a different function from
                ' the ToneFrequencySeparationCheckOK used against other addresses. Because it sits
                ' behind the Tone1 tests, address 1's two tones are compared only when Tone1 is
                ' neither blank nor zero. Tone2 is passed in whatever it holds.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address1Tone2MaskedTextBox.Text) = False Then
                    ' Only the two tones of address 1 are painted. A failure here touches no box
                    ' of another address.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address2
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address2Tone1MaskedTextBox.Text) = False Then
                    ' Reached when Address 1 Tone1 and Address 2 Tone1 fail. Two boxes turn red,
                    ' not the four a failed pair-pass block paints, so these colours point at
                    ' single tones.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Each tone is set against both tones of every partner address. Two calls for each
                ' of addresses 2 to 10 make 18. Adding one call each for the Tone1 boxes of 11 to
                ' 15, plus the own-tone call above, gives 24 calls when the block runs in full.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address3
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address3Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 3 Tone1. Only the owning box was
                    ' tested for blank or zero before this block; the partner box was not. A blank
                    ' partner text is handed to ToneFrequencySeparationCheckOK unchanged, and its
                    ' result decides.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Since the pass only looks upward, this is the one call in the method that names
                ' Address 1 Tone1 with Address 3 Tone2. A clash between those two boxes is
                ' reported here or nowhere.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address4
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address4Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 4 Tone1. A box can be set red several
                    ' times in one run, once for each failing call that names it, and ends the
                    ' same as after one.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 4 Tone2 is a partner in six cross-address calls before its own block
                ' starts: this one, the Tone2 block of address 1, and both blocks of addresses 2
                ' and 3, which is 2 × (4 − 1) = 6.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address5
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 5 Tone1. The flag line is repeated in
                    ' each failing branch, so one failure anywhere is enough to set it.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Ninth call of this block, counting the own-tone call as the first: 1, plus 2 for
                ' each of addresses 2 to 4, plus the two for address 5, gives 9.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address6
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text) = False Then
                    ' Example: if Address 1 Tone1 and Address 6 Tone1 clash, these two boxes turn
                    ' red and the flag is set. Address 1 Tone2 and Address 6 Tone2 keep their
                    ' colours unless a call naming them fails too.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 6 Tone2 is read here even when Address 6 Tone1 is blank. A partner's two
                ' boxes are passed one at a time, so a blank in one does not skip the call on the
                ' other.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    ' Address 7 Tone1 may turn red here before its own block runs further down.
                    ' That block reads only Text, so an earlier mark neither skips nor alters its
                    ' checks.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Once this block ends, a later conversion failure cannot undo its marks; the
                ' Catch only sets the exception flag.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 8 Tone1, the 14th call of this block.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Every partner address from 2 to 10 adds two calls. This is why each Tone1 block
                ' below makes two fewer calls than the one before it.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 10 Tone1, the 18th call of this block.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 10 Tone2 is the last Tone2 box this block reads. After this call, 19 of
                ' the block's 24 calls have run.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' From address 11 on, only Tone1 boxes are named; no Tone2 box of addresses 11
                    ' to 15 is read anywhere in this method. The block therefore makes one call
                    ' per address here, five in all.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    ' These five calls still go through ToneFrequencySeparationCheckOK. The other
                    ' function is used for this group only when its Tone1 boxes are compared with
                    ' each other at the end of the method.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone1 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of the 24 calls. Address 15 Tone1 never owns a block, so it is checked
                    ' only as a partner: here and in 23 other calls, one from each of the other 24
                    ' fields.
                    Ch4Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 1 Tone2 has its own block, which runs independently of the Tone1 block above; a
        ' blank or zero Tone1 does not skip it. When it runs it makes 23 calls: two for each of
        ' addresses 2 to 10 and one for each Tone1 of addresses 11 to 15.
        If Ch4Address1Tone2MaskedTextBox.Text <> "    ." Then
            ' This block makes no call on address 1's own two tones; that comparison lives only in
            ' the Tone1 block. With Tone1 blank or zero, the two tones of address 1 are not
            ' compared with each other at all.
            If CSng(Ch4Address1Tone2MaskedTextBox.Text) <> 0 Then
                'Address1 Tone2 with Address2
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address2Tone1MaskedTextBox.Text) = False Then
                    ' A failure against Address 2 Tone1 paints the Tone2 box of address 1 and
                    ' leaves its Tone1 box as earlier blocks left it.
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' All four crossings of addresses 1 and 2 are covered once. Tone2 meets address
                ' 2's Tone1 in the call above and its Tone2 here, while Tone1 met both in the
                ' block before.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address3
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address3Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 3 Tone1. Only Address 1 Tone2 and the
                    ' partner are painted, so a Tone2 box can end red while Tone1 of the same
                    ' address stays clear.
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address4
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address4Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Two calls for each address from 2 to 10 give 18, before the five calls on the
                ' Tone1 boxes of addresses 11 to 15, for 23 in all.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address5
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address6
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 6 Tone1. The partner box is painted
                    ' even if it was blank, because whether a blank partner fails is decided by
                    ' the called function.
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 1 Tone2 meets Address 8 Tone2 only in this call; no other block names
                ' the two together.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 10 Tone2 is the last Tone2 box read in this block. The Tone1-only
                ' partners follow.
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' Only the Tone1 boxes of addresses 11 to 15 are partners here, as in the
                    ' block above, and they still go through ToneFrequencySeparationCheckOK.
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address1 Tone2 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address1Tone2MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 23 calls. With the own-tone call in the Tone1 block, Address 1 Tone2
                    ' has now been named in 24 calls, once with each other field, and it does not
                    ' appear again.
                    Ch4Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 2 Tone1 block: 22 calls when run in full. These are one own-tone call, 16 for
        ' addresses 3 to 10 and five for the Tone1 boxes of 11 to 15. Its comparisons with address
        ' 1 were made by address 1's blocks, so it makes two fewer calls than Address 1 Tone1.
        If Ch4Address2Tone1MaskedTextBox.Text <> "    ." Then
            ' A zero here skips all 22 calls. Address 2 Tone1 has still been a partner twice, in
            ' the blocks for Address 1 Tone1 and Tone2, and those calls passed its text whatever
            ' it held.
            If CSng(Ch4Address2Tone1MaskedTextBox.Text) <> 0 Then
                ' The same own-tone comparison as in address 1's Tone1 block, again made only from
                ' the Tone1 side.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address3
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address3Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 3 Tone1. No earlier block names
                    ' Address 2 Tone1 together with Address 3 Tone1, so this is their only
                    ' meeting.
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Example count: if Address 2 Tone1 clashes with both tones of address 3, two
                ' calls fail, three boxes turn red and the flag is set twice.
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address4
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address4Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address5
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address6
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 7 Tone1, the tenth call of this block.
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 10 Tone2 closes the two-tone partners. When the block runs in full, 17
                ' of its 22 calls have run at this point.
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' From here the partners are the five Tone1 boxes of addresses 11 to 15.
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone1 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 22 calls. Address 2 Tone1 has now met each of the 24 other fields
                    ' once: twice as a partner in address 1's blocks and 22 times here.
                    Ch4Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 2 Tone2 block: 21 calls when run, 16 over addresses 3 to 10 and five over the
        ' Tone1 boxes of 11 to 15, with no own-tone call.
        If Ch4Address2Tone2MaskedTextBox.Text <> "    ." Then
            ' If this Tone2 is zero but Tone1 is not, the own-tone call in the Tone1 block has
            ' still run with this zero text as its second argument. Only this block's 21 calls are
            ' skipped.
            If CSng(Ch4Address2Tone2MaskedTextBox.Text) <> 0 Then
                'Address2 Tone2 with Address3
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address3Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 3 Tone1. Address 3's own blocks follow
                    ' right after this one and do not look back at address 2.
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Second call for address 3, on its Tone2 box.
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address4
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address4Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address5
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address6
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five Tone1-only partners, 11 to 15, follow as in every block for
                    ' addresses 1 to 10.
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address2 Tone2 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address2Tone2MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 21 calls. By the end of this block at most 90 of the single-tone
                    ' calls have run: 24 + 23 + 22 + 21.
                    Ch4Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 3 Tone1 block: 20 calls when run. These are one own-tone call, 14 over addresses
        ' 4 to 10 and five over the Tone1 boxes of 11 to 15.
        If Ch4Address3Tone1MaskedTextBox.Text <> "    ." Then
            ' Example: if this box reads zero, its 20 calls are skipped. The box still appears in
            ' four calls already made, from the Tone1 and Tone2 blocks of addresses 1 and 2, and
            ' may have turned red there.
            If CSng(Ch4Address3Tone1MaskedTextBox.Text) <> 0 Then
                ' Own-tone check for address 3. It is skipped together with the rest of the block
                ' when Tone1 is blank or zero.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address4
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address4Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 4 Tone1, the second call of this
                    ' block.
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' This is the fifth call naming Address 4 Tone2, after those from the Tone1 and
                ' Tone2 blocks of addresses 1 and 2.
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address5
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address6
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' Partners 11 to 15 follow, and only their Tone1 boxes are read.
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone1 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 20 calls. Address 15 Tone1 has now been a partner in five blocks.
                    Ch4Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 3 Tone2 block: 19 calls when run, 14 over addresses 4 to 10 and five over 11 to
        ' 15. The box has already been named in five calls: four from addresses 1 and 2 and the
        ' own-tone call in the block above.
        If Ch4Address3Tone2MaskedTextBox.Text <> "    ." Then
            ' If CSng fails on this box, control jumps to the Catch. The 19 calls here and every
            ' later block are skipped, while at most 110 earlier calls have already applied their
            ' marks.
            If CSng(Ch4Address3Tone2MaskedTextBox.Text) <> 0 Then
                'Address3 Tone2 with Address4
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address4Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 4 Tone1; only Address 3 Tone2 and that
                    ' box turn red.
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Second of the two calls against address 4. The Tone2-against-Tone2 crossing of
                ' addresses 3 and 4 is checked only here.
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone2 with Address5
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone2 with Address6
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone2 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone2 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone2 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone2 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone2 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' Partners 11 to 15, Tone1 only, still through ToneFrequencySeparationCheckOK.
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone2 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone2 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone2 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address3 Tone2 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address3Tone2MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 19 calls. At most 129 single-tone calls have run by the end of this
                    ' block.
                    Ch4Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 4 Tone1 block: 18 calls when run. These are one own-tone call, 12 over addresses
        ' 5 to 10 and five over 11 to 15. Six calls from the blocks of addresses 1 to 3 named this
        ' box earlier.
        If Ch4Address4Tone1MaskedTextBox.Text <> "    ." Then
            ' A blank or zero box skips the 18 calls, including the own-tone check. Its six
            ' earlier partner calls are neither undone nor repeated.
            If CSng(Ch4Address4Tone1MaskedTextBox.Text) <> 0 Then
                ' Own-tone check of address 4, with its Tone2 box passed whatever it holds, blank
                ' included.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone1 with Address5
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 5 Tone1, the first cross-address call
                    ' of this block.
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 5 Tone2 as partner. A blank there is passed on as text, since only
                ' Address 4 Tone1 was tested.
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone1 with Address6
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone1 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone1 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone1 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone1 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone1 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' Five Tone1-only partners from here to the end of the block.
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone1 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone1 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone1 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone1 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 18 calls. At most 147 calls have run by the end of this block.
                    Ch4Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 4 Tone2 block: 17 calls when run. The box was named in seven calls before it:
        ' six from addresses 1 to 3 and the own-tone call in the block just above.
        If Ch4Address4Tone2MaskedTextBox.Text <> "    ." Then
            ' A conversion failure here ends the method with at most 147 calls done and 153 not
            ' run. These include every check that addresses 5 to 15 make from their own side.
            If CSng(Ch4Address4Tone2MaskedTextBox.Text) <> 0 Then
                'Address4 Tone2 with Address5
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address5Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 5 Tone1.
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Second call for address 5, on its Tone2 box, which no earlier block has paired
                ' with Address 4 Tone2.
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone2 with Address6
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone2 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone2 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone2 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone2 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone2 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five Tone1-only partners follow. This part of the block is the same size
                    ' in every block for addresses 1 to 10.
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone2 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone2 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone2 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address4 Tone2 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address4Tone2MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 17 calls. At most 164 single-tone calls are done by now.
                    Ch4Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 5 Tone1 block: 16 calls when run, one own-tone, 10 over addresses 6 to 10 and
        ' five over 11 to 15.
        If Ch4Address5Tone1MaskedTextBox.Text <> "    ." Then
            ' At most 164 calls come before this block and 180 after it, so past here more than
            ' half of the 300 calls can have run.
            If CSng(Ch4Address5Tone1MaskedTextBox.Text) <> 0 Then
                ' Own-tone check of address 5, made only when this Tone1 is neither blank nor
                ' zero.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone1 with Address6
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 6 Tone1. Eight calls have named this
                    ' Tone1 box before now, all as a partner.
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Second call for address 6. Each Tone1 block from here on has two fewer two-tone
                ' partners than the one before.
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone1 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone1 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone1 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone1 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone1 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' From address 11 on, only Tone1 boxes are partners.
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone1 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone1 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone1 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone1 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 16 calls. At most 180 calls are done.
                    Ch4Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If


        ' Address 5 Tone2 block: 15 calls when run. The box was named in nine calls before it,
        ' eight cross-address and one own-tone.
        If Ch4Address5Tone2MaskedTextBox.Text <> "    ." Then
            ' If this text will not convert, at most 180 calls have run, and the 120 calls of this
            ' and later blocks are skipped.
            If CSng(Ch4Address5Tone2MaskedTextBox.Text) <> 0 Then
                'Address5 Tone2 with Address6
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address6Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 6 Tone1.
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 6 Tone2 as partner, the second and last call pairing addresses 5 and 6
                ' in this block.
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone2 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone2 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone2 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone2 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone2 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five Tone1-only partners follow.
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone2 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone2 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone2 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address5 Tone2 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address5Tone2MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 15 calls. At most 195 calls have run.
                    Ch4Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 6 Tone1 block: 14 calls when run. These are one own-tone call, eight over
        ' addresses 7 to 10 and five over 11 to 15. Ten earlier calls named this box.
        If Ch4Address6Tone1MaskedTextBox.Text <> "    ." Then
            ' A zero here skips 14 calls, among them the only comparison of address 6's two tones
            ' with each other.
            If CSng(Ch4Address6Tone1MaskedTextBox.Text) <> 0 Then
                ' Own-tone check of address 6.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text) = False Then
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone1 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 7 Tone1.
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 7 Tone2 as partner. The two tones of address 7 are still passed
                ' separately, so one blank tone does not silence the other.
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone1 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone1 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone1 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone1 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' From here, only the Tone1 boxes of addresses 11 to 15.
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone1 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone1 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone1 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone1 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 14 calls. At most 209 calls are done.
                    Ch4Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 6 Tone2 block: 13 calls when run. The box was named in 11 calls before it, 10
        ' cross-address and one own-tone.
        If Ch4Address6Tone2MaskedTextBox.Text <> "    ." Then
            ' A conversion failure here leaves at most 209 calls done and 91 skipped.
            If CSng(Ch4Address6Tone2MaskedTextBox.Text) <> 0 Then
                'Address6 Tone2 with Address7
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address7Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 7 Tone1.
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Second call for address 7. Together with the call above, this covers the
                ' remaining crossings between addresses 6 and 7.
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone2 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone2 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone2 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone2 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' The Tone1-only partners follow.
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone2 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone2 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone2 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address6 Tone2 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address6Tone2MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 13 calls. At most 222 calls are done.
                    Ch4Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 7 Tone1 block: 12 calls when run. These are one own-tone call, six over
        ' addresses 8 to 10 and five over 11 to 15. Twelve earlier calls named this box, so it is
        ' checked equally often from each side.
        If Ch4Address7Tone1MaskedTextBox.Text <> "    ." Then
            ' Blank or zero skips the 12 calls. The box's 12 earlier appearances as a partner
            ' already ran with whatever text it held.
            If CSng(Ch4Address7Tone1MaskedTextBox.Text) <> 0 Then
                ' Own-tone check of address 7.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text) = False Then
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone1 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 8 Tone1.
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 8 Tone2 as partner.
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone1 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone1 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone1 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five Tone1-only partners follow.
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone1 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone1 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone1 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone1 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 12 calls. At most 234 calls are done.
                    Ch4Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 7 Tone2 block: 11 calls when run, six over addresses 8 to 10 and five over 11 to
        ' 15. Thirteen earlier calls named this box.
        If Ch4Address7Tone2MaskedTextBox.Text <> "    ." Then
            ' If CSng fails here, at most 234 calls have run and 66 are skipped.
            If CSng(Ch4Address7Tone2MaskedTextBox.Text) <> 0 Then
                'Address7 Tone2 with Address8
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone2MaskedTextBox.Text, Ch4Address8Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 8 Tone1.
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 8 Tone2 as partner.
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone2MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone2 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone2MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone2 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone2MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone2 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone2MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' The Tone1-only partners follow.
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone2 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone2MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone2 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone2MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone2 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone2MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address7 Tone2 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address7Tone2MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 11 calls. At most 245 calls are done.
                    Ch4Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 8 Tone1 block: 10 calls when run. These are one own-tone call, four over
        ' addresses 9 and 10 and five over 11 to 15. Fourteen earlier calls named this box.
        If Ch4Address8Tone1MaskedTextBox.Text <> "    ." Then
            ' A zero skips the 10 calls here, including the own-tone check of address 8.
            If CSng(Ch4Address8Tone1MaskedTextBox.Text) <> 0 Then
                ' Own-tone check of address 8.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text) = False Then
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone1 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 9 Tone1.
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 9 Tone2 as partner.
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone1 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone1 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' From here, five Tone1-only partners make up half of this block.
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone1 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone1 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone1 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone1 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 10 calls. At most 255 calls are done.
                    Ch4Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 8 Tone2 block: 9 calls when run, four over addresses 9 and 10 and five over 11
        ' to 15. Fifteen earlier calls named this box.
        If Ch4Address8Tone2MaskedTextBox.Text <> "    ." Then
            ' If the text will not convert, at most 255 calls have run and 45 are skipped.
            If CSng(Ch4Address8Tone2MaskedTextBox.Text) <> 0 Then
                'Address8 Tone2 with Address9
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone2MaskedTextBox.Text, Ch4Address9Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 9 Tone1.
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 9 Tone2 as partner.
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone2MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone2 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone2MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone2 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone2MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' The five Tone1-only partners follow and now outnumber the two-tone calls.
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone2 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone2MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone2 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone2MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone2 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone2MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address8 Tone2 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address8Tone2MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 9 calls. At most 264 calls are done.
                    Ch4Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 9 Tone1 block: 8 calls when run. These are one own-tone call, two over address
        ' 10 and five over 11 to 15. Sixteen earlier calls named this box.
        If Ch4Address9Tone1MaskedTextBox.Text <> "    ." Then
            ' Blank or zero skips these 8 calls. With only address 10 above it among the two-tone
            ' addresses, most of this box's checks have already been made as a partner.
            If CSng(Ch4Address9Tone1MaskedTextBox.Text) <> 0 Then
                ' Own-tone check of address 9.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address9Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text) = False Then
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address9 Tone1 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone1MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 10 Tone1.
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 10 Tone2 as partner, the last two-tone partner for this block.
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address9 Tone1 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone1MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' Tone1-only partners from address 11 on.
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address9 Tone1 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone1MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address9 Tone1 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address9 Tone1 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address9 Tone1 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 8 calls. At most 272 calls are done.
                    Ch4Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 9 Tone2 block: 7 calls when run, two over address 10 and five over 11 to 15.
        ' Seventeen earlier calls named this box.
        If Ch4Address9Tone2MaskedTextBox.Text <> "    ." Then
            ' A conversion failure here leaves at most 272 calls done and 28 skipped.
            If CSng(Ch4Address9Tone2MaskedTextBox.Text) <> 0 Then
                'Address9 Tone2 with Address10
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone2MaskedTextBox.Text, Ch4Address10Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 10 Tone1.
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 10 Tone2 as partner.
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone2MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address9 Tone2 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone2MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' Tone1-only partners from here on.
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address9 Tone2 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone2MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address9 Tone2 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone2MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address9 Tone2 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone2MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address9 Tone2 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address9Tone2MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 7 calls. At most 279 calls are done.
                    Ch4Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 10 Tone1 block: 6 calls when run, one own-tone and five over addresses 11 to 15.
        ' No two-tone address lies above address 10, so the block goes straight from the own-tone
        ' check to the single-tone group.
        If Ch4Address10Tone1MaskedTextBox.Text <> "    ." Then
            ' A zero here skips six calls. Eighteen earlier calls named this box as a partner.
            If CSng(Ch4Address10Tone1MaskedTextBox.Text) <> 0 Then
                ' Own-tone check of address 10, the last such check. Addresses 11 to 15 have no
                ' second tone read here.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address10Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text) = False Then
                    ' Both tones of address 10 are painted.
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address10 Tone1 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address10Tone1MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 11 Tone1.
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address10 Tone1 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address10Tone1MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address10 Tone1 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address10Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address10 Tone1 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address10Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address10 Tone1 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address10Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 6 calls. At most 285 calls are done.
                    Ch4Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        ' Address 10 Tone2 block: 5 calls when run, all against the Tone1 boxes of 11 to 15.
        ' Nineteen earlier calls named this box.
        If Ch4Address10Tone2MaskedTextBox.Text <> "    ." Then
            ' If CSng fails here, at most 285 calls have run and only the last 15 are skipped.
            If CSng(Ch4Address10Tone2MaskedTextBox.Text) <> 0 Then
                'Address10 Tone2 with Address11
                If ToneFrequencySeparationCheckOK(Ch4Address10Tone2MaskedTextBox.Text, Ch4Address11Tone1MaskedTextBox.Text) = False Then
                    ' Reached for a failure against Address 11 Tone1.
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address10 Tone2 with Address12
                If ToneFrequencySeparationCheckOK(Ch4Address10Tone2MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address10 Tone2 with Address13
                If ToneFrequencySeparationCheckOK(Ch4Address10Tone2MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address10 Tone2 with Address14
                If ToneFrequencySeparationCheckOK(Ch4Address10Tone2MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                'Address10 Tone2 with Address15
                If ToneFrequencySeparationCheckOK(Ch4Address10Tone2MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' Last of 5 calls. This is the last block in which a box of addresses 1 to 10
                    ' owns the comparison; at most 290 calls are done.
                    Ch4Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        'Tone1 of Address11 to Address15
        If Ch4Address11Tone1MaskedTextBox.Text <> "    ." Then
            ' Four closing blocks make 4 + 3 + 2 + 1 = 10 calls, one for each pair of Tone1 boxes
            ' among addresses 11 to 15. Blank or zero here skips this block's four calls. The box
            ' has already been a partner in 20 calls, one from each block of addresses 1 to 10.
            If CSng(Ch4Address11Tone1MaskedTextBox.Text) <> 0 Then
                ' Within this group the method calls ToneFrequencyNotEqualSeparationCheckOK, the
                ' function used above only for the two tones of one address. The calls from
                ' addresses 1 to 10 into this group went through ToneFrequencySeparationCheckOK
                ' instead.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address11Tone1MaskedTextBox.Text, Ch4Address12Tone1MaskedTextBox.Text) = False Then
                    ' Both boxes are painted and the flag set in the same way as for the
                    ' cross-address calls above.
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 11 Tone1 against Address 13 Tone1. A blank partner is passed on, as in
                ' every block.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address11Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 11 Tone1 against Address 14 Tone1.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address11Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 11 Tone1 against Address 15 Tone1, the last of this block's four calls.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address11Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    Ch4Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        'Tone1 of Address12 to Address15
        If Ch4Address12Tone1MaskedTextBox.Text <> "    ." Then
            ' Address 12 Tone1 block: three calls, to addresses 13, 14 and 15. Twenty-one earlier
            ' calls named this box, one from each block of addresses 1 to 11.
            If CSng(Ch4Address12Tone1MaskedTextBox.Text) <> 0 Then
                ' A conversion failure here leaves at most 294 calls done and 6 skipped.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address12Tone1MaskedTextBox.Text, Ch4Address13Tone1MaskedTextBox.Text) = False Then
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 12 Tone1 against Address 14 Tone1.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address12Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 12 Tone1 against Address 15 Tone1, the last of three.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address12Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    Ch4Address12Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If

        'Tone1 of Address13 to Address15
        If Ch4Address13Tone1MaskedTextBox.Text <> "    ." Then
            ' Address 13 Tone1 block: two calls, to addresses 14 and 15. Twenty-two earlier calls
            ' named this box.
            If CSng(Ch4Address13Tone1MaskedTextBox.Text) <> 0 Then
                ' Blank or zero skips two calls; at most 297 calls precede this block.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address13Tone1MaskedTextBox.Text, Ch4Address14Tone1MaskedTextBox.Text) = False Then
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
                ' Address 13 Tone1 against Address 15 Tone1.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address13Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    Ch4Address13Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If


        'Tone1 of Address14 to Address15
        If Ch4Address14Tone1MaskedTextBox.Text <> "    ." Then
            ' Address 14 Tone1 block: one call, to address 15. Twenty-three earlier calls named
            ' this box.
            If CSng(Ch4Address14Tone1MaskedTextBox.Text) <> 0 Then
                ' If CSng fails here, at most 299 calls have run and only this last one is
                ' skipped.
                If ToneFrequencyNotEqualSeparationCheckOK(Ch4Address14Tone1MaskedTextBox.Text, Ch4Address15Tone1MaskedTextBox.Text) = False Then
                    ' This is the last comparison of the method when every block runs, the 300th
                    ' single-tone call. Address 15 Tone1 has now been named in 24 calls, and no
                    ' later block can paint it or set the flag.
                    Ch4Address14Tone1MaskedTextBox.BackColor = Color.Red
                    Ch4Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General4ToneFrequencySeparationError = True
                    'frequencies are too close
                End If
            End If
        End If
        Catch ex As System.InvalidCastException
            ' A tone box left holding text that does not read as a number stops the checks here.
            ' It counts as the page's exception error, whichever tone box called this.
            General4ToneFrequencyExceptionError = True
        End Try
    End Sub
End Class
