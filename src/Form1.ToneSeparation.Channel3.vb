Imports system.io
Imports VB = Microsoft.VisualBasic
Imports System.IO.Ports

Partial Public Class Form1
 
    ''' <summary>
    ''' Checks every tone entered for channel 3 and marks conflicts in two passes. Pass one compares
    ''' the Tone1/Tone2 pairs of addresses 1 to 10 with each other. Pass two compares single tones,
    ''' each against the tones of higher-numbered addresses up to 15. A failed check only ever turns
    ''' boxes Color.Red and sets General3ToneFrequencySeparationError to True. Nothing in this
    ''' routine turns a box back or sets the flag to False, so marks left by an earlier call stay
    ''' unless they are cleared before calling. Checks never stop early, so one call marks every
    ''' conflict, not just the first one found.
    ''' </summary>
    Public Sub WholeChannel3ToneFrequencySeparationCheckOk()
        ' The whole body sits in one Try whose only handler takes System.InvalidCastException.
        ' Such an exception from anywhere in the body, whether from a CSng screen or escaping one
        ' of the three helpers, jumps straight to the Catch, and every check after that point is
        ' skipped. Boxes already turned red, and a True already stored in
        ' General3ToneFrequencySeparationError, stay as they were, so one call can leave both
        ' flags True. Exceptions of any other type are not handled here and leave the routine to
        ' its caller.
        Try
        'Address 1 check with address 2 to address 10

        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address1Tone2MaskedTextBox.Text, Ch3Address2Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text) Then
            ' A pair conflict turns all four boxes red, Tone1 and Tone2 of both addresses, because
            ' the helper judges the two pairs as a whole. Pass one makes 9 + 8 + ... + 1 = 45 such
            ' comparisons, one for each two addresses. The lower address always supplies the first
            ' two arguments.
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
            ' Only BackColor is written, never Text, so every later check reads the same values
            ' however this comparison came out.
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
            ' The flag is set here but never read in this routine. Each later failure sets it
            ' again, and one failure is enough to leave it True when the routine ends.
            General3ToneFrequencySeparationError = True
        End If

        ' Pass one has no blank or zero screen. The text of all four boxes goes to
        ' ToneFrequencyPairNotEqualCheckOK even for unused addresses, so how empty or zero pairs
        ' compare is left to that helper. Only addresses 1 to 10 take part, since no Tone2 box of
        ' addresses 11 to 15 is read anywhere in this routine.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address1Tone2MaskedTextBox.Text, Ch3Address3Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text) Then
            ' Address 1's two boxes can be turned red by any of its nine pair checks in this
            ' group. A red box does not show which partner caused it; only the partner's own boxes
            ' narrow that down.
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 1 against address 4, pair check 3 of 45. A pass here does not protect these
        ' boxes in pass two, where the four single-tone comparisons between addresses 1 and 4 go
        ' through ToneFrequencySeparationCheckOK and can still mark them.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address1Tone2MaskedTextBox.Text, Ch3Address4Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text) Then
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 1 against address 5. Every pair call in this pass gives its arguments in the
        ' same order: lower Tone1, lower Tone2, higher Tone1, higher Tone2. Whether swapping the
        ' two pairs would change the answer is decided inside ToneFrequencyPairNotEqualCheckOK.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address1Tone2MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 1 against address 6. The .Text of each box is read at the moment of the call, so
        ' no value is carried over from one pair check to the next.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address1Tone2MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 1 against address 7. No CSng runs anywhere in pass one, so the screens cannot
        ' end the routine here; an InvalidCastException in this pass could only come from inside
        ' the pair helper.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address1Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 1 against address 8, the seventh of the nine pair checks address 1 leads.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address1Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 1 against address 9. Once address 1's boxes are red, later failures in this
        ' group set them again with no visible change; only the partner's boxes show anything new.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address1Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 1 against address 10 closes the first group at 9 checks. Every address from 1 to
        ' 10 appears in exactly nine of the 45 pair checks, once with each of the other nine:
        ' leading when it is the lower address, as the partner otherwise.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address1Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        'Address 2 check with address 3 to address 10
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text, Ch3Address3Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text) Then
            ' This Tone1 box may already be red from the check against address 1. A box stays red
            ' if any one of the comparisons it takes part in failed.
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 2 meets 8 higher addresses in this group, 3 to 10. Its comparison with address 1
        ' was the first check of the address 1 group, so lower addresses are never repeated.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text, Ch3Address4Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text) Then
            ' Address 2 against address 4, pair check 11. For addresses i and j with i lower, the
            ' pair check's number is (i - 1)(20 - i) / 2 + (j - i); here (1 × 18) / 2 + 2 = 11.
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 2 against address 5, pair check 12. Address 5's boxes may already be red from
        ' its check with address 1; a failure here can only add marks, never remove them.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 2 against address 6, pair check 13. One failed pair check touches just the four
        ' boxes of its two addresses, and no box of addresses 11 to 15 is ever marked in pass one.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 2 against address 7, pair check 14: the 9 checks of the first group plus the
        ' fifth of this one.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 2 against address 8, pair check 15. Every failing branch stores the same True in
        ' the flag, so the order in which failures occur has no effect on its final value.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 2 against address 9, pair check 16.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 2 against address 10 ends the second group; 9 + 8 = 17 pair checks have now run.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        'Address 3 check with address 4 to address 10
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text, Ch3Address4Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text) Then
            ' Address 3 against address 4 opens the third group as pair check 18. Address 3's pair
            ' has already been the partner in checks 2 and 10, against addresses 1 and 2.
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 3 meets 7 higher addresses here. Its comparisons with addresses 1 and 2 were
        ' made in the groups above.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 3 against address 6, pair check 20.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 3 against address 7, pair check 21; by the formula, (2 × 17) / 2 + 4 = 21.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 3 against address 8, pair check 22.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 3 against address 9, pair check 23.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 3 against address 10 ends the third group at 9 + 8 + 7 = 24 pair checks.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        'Address 4 check with address 5 to address 10
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
            ' Address 4 against address 5 opens the fourth group as pair check 25. Address 4 has
            ' been the partner three times already, against addresses 1, 2 and 3.
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 4 meets 6 higher addresses, 5 to 10.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 4 against address 7, pair check 27.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 4 against address 8, pair check 28.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 4 against address 9, pair check 29.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 4 against address 10 ends the fourth group; 30 pair checks have run and 15
        ' remain.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        'Address 5 check with address 6 to address 10
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
            ' Address 5 against address 6, pair check 31. From here each group is one check
            ' shorter than the one before, down to the single check of the last group.
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 5 meets 5 higher addresses, 6 to 10.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 5 against address 8, pair check 33; by the formula, (4 × 15) / 2 + 3 = 33.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 5 against address 9, pair check 34.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 5 against address 10 ends the fifth group at 35 pair checks.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        'Address 6 check with address 7 to address 10
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
            ' Address 6 against address 7, pair check 36, with addresses 1 to 5 already met in the
            ' groups above.
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 6 meets 4 higher addresses, 7 to 10.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 6 against address 9, pair check 38.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 6 against address 10 ends the sixth group at 39 pair checks.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        'Address 7 check with address 8 to address 10
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
            ' Address 7 against address 8, pair check 40.
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 7 meets 3 higher addresses, 8 to 10.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 7 against address 10 ends the seventh group at 42 pair checks.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        'Address 8 check with address 9 to address 10
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
            ' Address 8 against address 9, pair check 43. The check with address 10 that follows
            ' is 44, leaving only 9 against 10.
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        ' Address 8 meets 2 higher addresses, 9 and 10.
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If

        'Address 9 check with address 10 to address 10
        If Not ToneFrequencyPairNotEqualCheckOK(Ch3Address9Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
            ' This is the last pair comparison, 9 against 10, bringing pass one to 45. Address 10
            ' leads no group because every pair it belongs to has already been tested.
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
            General3ToneFrequencySeparationError = True
        End If







        'Address 1 non zero frequency pair check with pairs from address 1 to address 15

        If Not (Ch3Address1Tone1MaskedTextBox.Text) = "    ." Then
            ' This is the blank and zero screen for the lead tone. The test above treats only the
            ' exact text of four spaces and a dot as blank. Because it wraps this test, CSng only
            ' sees text other than that. CSng parses with the current culture's number format and
            ' throws InvalidCastException on text it cannot read. A tone that converts to 0 counts
            ' as unused, so all 24 checks this block leads are skipped, including the Tone1/Tone2
            ' check of address 1.
            If CSng(Ch3Address1Tone1MaskedTextBox.Text) <> 0 Then
                ' Tone1 against Tone2 of the same address uses
                ' ToneFrequencyNotEqualSeparationCheckOK, not the cross-address helper. This check
                ' is led from the Tone1 side only. When Tone1 is blank or 0 it never runs, even if
                ' Tone2 holds a value, and the Tone2 block below does not repeat it. Tone2 goes to
                ' the helper as its text, blank or not.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address1Tone2MaskedTextBox.Text) Then
                    ' Both boxes of address 1 turn red here because the helper gets the two tones
                    ' together, and the routine does not record which one caused the failure.
                    ' Pass-two checks are counted in these comments in the order they run when
                    ' every lead box is in use; this is check 1, and a skipped lead block shifts
                    ' every later count down.
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Cross-address checks start here. Each lead tone is compared with both tones of
                ' every higher address up to 10. Only the lead box has been screened, and the
                ' other box goes to the helper as its text. Whether a blank or 0 partner passes is
                ' therefore decided inside ToneFrequencySeparationCheckOK. Together with the Tone2
                ' block below, every two addresses up to 10 get four tone comparisons: Tone1 with
                ' Tone1, Tone1 with Tone2, Tone2 with Tone1 and Tone2 with Tone2. Each of the four
                ' runs only when the lower address's tone is non-blank and non-zero.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address2Tone1MaskedTextBox.Text) Then
                    ' A failed single-tone check marks only the two boxes compared, not whole
                    ' pairs as in pass one. A box may be set red several times over in one call,
                    ' which simply leaves it red.
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    ' Check 2. Address 2 Tone1, marked here as a partner, is also the lead of its
                    ' own block further down, so it can turn red from either role.
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 2 Tone2, check 3. The crossed pairing the other
                ' way, address 1 Tone2 against address 2 Tone1, is made in the address 1 Tone2
                ' block below, not here.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 3 Tone1, check 4. With address 1 Tone1 in use
                ' and address 3 Tone1 still blank, this call runs with the blank text as its
                ' second argument. In the reverse case, address 1 Tone1 blank and address 3 Tone1
                ' in use, this pairing is never compared, because address 3's block only looks at
                ' higher addresses.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address3Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 3 Tone2, check 5. Only the two compared boxes
                ' are marked on failure; address 3 Tone1 keeps whatever color it had.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 4 Tone1, check 6. For any two addresses up to
                ' 10, the Tone1-against-Tone1 comparison is always led from the lower address's
                ' Tone1 block.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address4Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 4 Tone2, check 7.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 5 Tone1, check 8. A True from the helper leaves
                ' colors and flag untouched; only a False, turned around by Not, enters the
                ' marking branch.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 5 Tone2, check 9.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 6 Tone1, check 10. Within a lead block the
                ' partners run upward by address, Tone1 before Tone2, so a partner's two boxes are
                ' always compared back to back.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 6 Tone2, check 11.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 7 Tone1, check 12. If
                ' ToneFrequencySeparationCheckOK raised InvalidCastException on a partner's text,
                ' the Catch would end the routine here, and check 13 and everything after it would
                ' not run.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 7 Tone2, check 13.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 8 Tone1, check 14.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 8 Tone2, check 15.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 9 Tone1, check 16.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 9 Tone2, check 17.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 10 Tone1, check 18.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 10 Tone2, check 19. This ends the 18 partners
                ' from address 2 to address 10; the five of addresses 11 to 15 follow.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Addresses 11 to 15 are reached only through their Tone1 box. Each address 1 to
                ' 10 makes two comparisons against each of them: this one from Tone1 and a
                ' matching one from its Tone2 block.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    ' Check 20. The same helper, ToneFrequencySeparationCheckOK, judges this lead
                    ' against address 11 as it did against address 2, so partners from both ranges
                    ' are held to one rule here.
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 12 Tone1, check 21.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 13 Tone1, check 22.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 14 Tone1, check 23.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone1 against address 15 Tone1, check 24 and the last of this block.
                ' When address 1 Tone1 is blank or 0 all 24 are skipped at once, and nothing else
                ' in pass two compares address 1 Tone1 with any other box.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' Tone2 has its own screen, separate from Tone1. An address whose Tone1 is blank or 0
        ' still has its Tone2 compared with higher addresses. Only this box is screened; the boxes
        ' it is compared with are passed unchanged.
        If Not (Ch3Address1Tone2MaskedTextBox.Text) = "    ." Then
            ' Address 1 Tone2 leads 23 checks: 18 against both tones of addresses 2 to 10 and 5
            ' against Tone1 of 11 to 15. That is one fewer than Tone1, because the same-address
            ' check is not repeated here.
            If CSng(Ch3Address1Tone2MaskedTextBox.Text) <> 0 Then
                ' Address 1 Tone2 against address 2 Tone1, check 25. This is the crossed pairing
                ' the other way from check 3, so addresses 1 and 2 have now met in both crossed
                ' directions.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address2Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 2 Tone2, check 26. With their pair check in pass
                ' one, addresses 1 and 2 can be compared five times in one call: once as pairs and
                ' four times tone by tone, in checks 2, 3, 25 and 26.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 3 Tone1, check 27. If address 1 Tone1 is 0 but
                ' Tone2 holds a value, checks 1 to 24 are skipped while this block still runs, so
                ' address 1's only tone-by-tone comparisons are the 23 made from here.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address3Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 3 Tone2, check 28.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 4 Tone1, check 29.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address4Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 4 Tone2, check 30.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 5 Tone1, check 31. Address 5 Tone1 has now been
                ' the second argument twice from address 1, once for each of address 1's tones.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 5 Tone2, check 32.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 6 Tone1, check 33.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 6 Tone2, check 34.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 7 Tone1, check 35.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 7 Tone2, check 36.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 8 Tone1, check 37.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 8 Tone2, check 38.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 9 Tone1, check 39.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 9 Tone2, check 40.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 10 Tone1, check 41.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 10 Tone2, check 42, the last partner up to
                ' address 10.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Each Tone1 box of addresses 11 to 15 meets up to 20 tones of addresses 1 to 10
                ' this way. It also meets the other boxes of 11 to 15 in the last section. For
                ' address 15 that makes 20 + 4 = 24 comparisons, all led by lower addresses.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    ' Address 1 Tone2 against address 11 Tone1, check 43.
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 12 Tone1, check 44.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 13 Tone1, check 45.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 14 Tone1, check 46.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 1 Tone2 against address 15 Tone1, check 47, closing both address 1
                ' blocks. With every lead box in use, address 1 leads 24 + 23 = 47 of the 300
                ' single-tone comparisons.
                If Not ToneFrequencySeparationCheckOK(Ch3Address1Tone2MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address1Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 2 non zero frequency pair check with pairs from address 2 to address 15

        If Not (Ch3Address2Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 2 Tone1 leads 22 checks: the same-address check, 16 against both tones of
            ' addresses 3 to 10, and 5 against 11 to 15. Its comparisons with address 1 ran from
            ' the address 1 blocks, and only if those address 1 tones were non-blank and non-zero.
            ' When address 1 is unused, no single-tone comparison between addresses 1 and 2 is
            ' made in this pass.
            If CSng(Ch3Address2Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 2's same-address check, number 48, coming right after address 1's 47
                ' checks.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 3 Tone1, check 49. Address 3 Tone1 has already
                ' been the partner of both address 1 tones above, whenever those were in use.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address3Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 3 Tone2, check 50.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 4 Tone1, check 51.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address4Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 4 Tone2, check 52.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 5 Tone1, check 53.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 5 Tone2, check 54.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 6 Tone1, check 55. Address 6's boxes may already
                ' be red from pass one's pair check between addresses 2 and 6; a pass here does
                ' not turn them back.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 6 Tone2, check 56.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 7 Tone1, check 57.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 7 Tone2, check 58.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 8 Tone1, check 59.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 8 Tone2, check 60.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 9 Tone1, check 61.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 9 Tone2, check 62.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 10 Tone1, check 63.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 10 Tone2, check 64, the last partner up to
                ' address 10.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 11 Tone1, check 65.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 12 Tone1, check 66.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 13 Tone1, check 67.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 14 Tone1, check 68.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone1 against address 15 Tone1, check 69, ending this block.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' In Visual Basic the comparison binds tighter than Not, so this reads as Not (text =
        ' pattern), a string test; Not is never applied to the text itself. With every lead box in
        ' use, this block holds checks 70 to 90.
        If Not (Ch3Address2Tone2MaskedTextBox.Text) = "    ." Then
            ' Address 2 Tone2 leads 21 checks, starting at address 3. Its comparison with address
            ' 2 Tone1 is the same-address check led from Tone1 in the block above.
            If CSng(Ch3Address2Tone2MaskedTextBox.Text) <> 0 Then

                ' Address 2 Tone2 against address 3 Tone1, check 70. Address 2 Tone2 has by now
                ' been the second argument of up to three calls: checks 3 and 26 from address 1,
                ' and address 2's own same-address check 48.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address3Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 3 Tone2, check 71.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 4 Tone1, check 72.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address4Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 4 Tone2, check 73.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 5 Tone1, check 74.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 5 Tone2, check 75.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 6 Tone1, check 76.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 6 Tone2, check 77.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 7 Tone1, check 78.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 7 Tone2, check 79.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 8 Tone1, check 80.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 8 Tone2, check 81.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 9 Tone1, check 82.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 9 Tone2, check 83.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 10 Tone1, check 84.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 10 Tone2, check 85.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 11 Tone1, check 86.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 12 Tone1, check 87.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 13 Tone1, check 88.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 14 Tone1, check 89.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 2 Tone2 against address 15 Tone1, check 90. Addresses 1 and 2 together
                ' lead 47 + 22 + 21 = 90 checks.
                If Not ToneFrequencySeparationCheckOK(Ch3Address2Tone2MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address2Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 3 non zero frequency pair check with pairs from address 3 to address 15

        If Not (Ch3Address3Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 3 Tone1 leads 20 checks: 1 same-address, 14 against both tones of addresses
            ' 4 to 10, and 5 against 11 to 15.
            If CSng(Ch3Address3Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 3's same-address check, number 91, after the 90 checks led by addresses
                ' 1 and 2.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 4 Tone1, check 92. Each of the 25 tone boxes
                ' read in pass two meets every other box once, so each takes part in up to 24 of
                ' the 300 comparisons; address 4 Tone1 reaches 24 as 6 partner calls from below, 1
                ' same-address and 17 it leads.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address4Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 4 Tone2, check 93.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 5 Tone1, check 94.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 5 Tone2, check 95.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 6 Tone1, check 96.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 6 Tone2, check 97.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 7 Tone1, check 98.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 7 Tone2, check 99.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 8 Tone1, check 100.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 8 Tone2, check 101.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 9 Tone1, check 102.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 9 Tone2, check 103.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 10 Tone1, check 104.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 10 Tone2, check 105.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 11 Tone1, check 106.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 12 Tone1, check 107.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 13 Tone1, check 108.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 14 Tone1, check 109.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone1 against address 15 Tone1, check 110, ending this block.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' This block holds checks 111 to 129. A blank or 0 here drops those 19 but not the calls
        ' where address 3 Tone2 is the partner of address 1, address 2 or address 3 Tone1.
        If Not (Ch3Address3Tone2MaskedTextBox.Text) = "    ." Then
            ' Address 3 Tone2 leads 19 checks. Tone1 of address 3 is left to the same-address
            ' check above.
            If CSng(Ch3Address3Tone2MaskedTextBox.Text) <> 0 Then
                ' Address 3 Tone2 against address 4 Tone1, check 111.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address4Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 4 Tone2, check 112.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 5 Tone1, check 113.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 5 Tone2, check 114.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 6 Tone1, check 115.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 6 Tone2, check 116.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 7 Tone1, check 117.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 7 Tone2, check 118.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 8 Tone1, check 119.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 8 Tone2, check 120.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 9 Tone1, check 121.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 9 Tone2, check 122.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 10 Tone1, check 123.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 10 Tone2, check 124.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 11 Tone1, check 125.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 12 Tone1, check 126.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 13 Tone1, check 127.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 14 Tone1, check 128.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 3 Tone2 against address 15 Tone1, check 129, ending address 3's blocks.
                If Not ToneFrequencySeparationCheckOK(Ch3Address3Tone2MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address3Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 4 non zero frequency pair check with pairs from address 4 to address 15

        If Not (Ch3Address4Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 4 Tone1 leads 18 checks. Each step up removes one higher address with two
            ' tones, so the count drops by two. A Tone1 block leads 26 minus twice the address
            ' number, which for address 4 is 26 - 8 = 18.
            If CSng(Ch3Address4Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 4's same-address check, number 130.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 5 Tone1, check 131.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 5 Tone2, check 132.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 6 Tone1, check 133.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 6 Tone2, check 134.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 7 Tone1, check 135.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 7 Tone2, check 136.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 8 Tone1, check 137.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 8 Tone2, check 138.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 9 Tone1, check 139.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 9 Tone2, check 140.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 10 Tone1, check 141.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 10 Tone2, check 142.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 11 Tone1, check 143.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 12 Tone1, check 144.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 13 Tone1, check 145.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 14 Tone1, check 146.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone1 against address 15 Tone1, check 147, ending this block.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' This block holds checks 148 to 164. The CSng result is only compared with 0, so a
        ' negative value, if the box can hold one, passes the screen and leads checks like any
        ' other non-zero value.
        If Not (Ch3Address4Tone2MaskedTextBox.Text) = "    ." Then
            ' Address 4 Tone2 leads 17 checks, which is 25 minus twice the address number.
            If CSng(Ch3Address4Tone2MaskedTextBox.Text) <> 0 Then
                ' Address 4 Tone2 against address 5 Tone1, check 148.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address5Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 5 Tone2, check 149.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 6 Tone1, check 150.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 6 Tone2, check 151.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 7 Tone1, check 152.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 7 Tone2, check 153.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 8 Tone1, check 154.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 8 Tone2, check 155.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 9 Tone1, check 156.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 9 Tone2, check 157.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 10 Tone1, check 158.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 10 Tone2, check 159.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 11 Tone1, check 160.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 12 Tone1, check 161.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 13 Tone1, check 162.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 14 Tone1, check 163.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 4 Tone2 against address 15 Tone1, check 164, ending address 4's blocks.
                If Not ToneFrequencySeparationCheckOK(Ch3Address4Tone2MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address4Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 5 non zero frequency pair check with pairs from address 5 to address 15

        If Not (Ch3Address5Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 5 Tone1 leads 16 checks. When this box is blank or 0 those 16 are skipped.
            ' The box is still compared with lower addresses from their blocks, as an unscreened
            ' second argument.
            If CSng(Ch3Address5Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 5's same-address check, number 165. With every lead box in use,
                ' addresses 1 to 4 have led 164 checks, more than half of pass two.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 6 Tone1, check 166.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 6 Tone2, check 167.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 7 Tone1, check 168.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 7 Tone2, check 169.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 8 Tone1, check 170.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 8 Tone2, check 171.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 9 Tone1, check 172.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 9 Tone2, check 173.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 10 Tone1, check 174.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 10 Tone2, check 175.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 11 Tone1, check 176.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 12 Tone1, check 177.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 13 Tone1, check 178.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 14 Tone1, check 179.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone1 against address 15 Tone1, check 180, ending this block.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' This block holds checks 181 to 195. Only this box's text is screened; the partners it
        ' meets are read as they stand, blank or not.
        If Not (Ch3Address5Tone2MaskedTextBox.Text) = "    ." Then
            ' Address 5 Tone2 leads 15 checks, against both tones of addresses 6 to 10 and Tone1
            ' of 11 to 15.
            If CSng(Ch3Address5Tone2MaskedTextBox.Text) <> 0 Then
                ' Address 5 Tone2 against address 6 Tone1, check 181.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address6Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 6 Tone2, check 182.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 7 Tone1, check 183.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 7 Tone2, check 184.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 8 Tone1, check 185.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 8 Tone2, check 186.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 9 Tone1, check 187.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 9 Tone2, check 188.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 10 Tone1, check 189.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 10 Tone2, check 190.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 11 Tone1, check 191.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 12 Tone1, check 192.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 13 Tone1, check 193.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 14 Tone1, check 194.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 5 Tone2 against address 15 Tone1, check 195, ending address 5's blocks.
                If Not ToneFrequencySeparationCheckOK(Ch3Address5Tone2MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address5Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 6 non zero frequency pair check with pairs from address 6 to address 15

        If Not (Ch3Address6Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 6 Tone1 leads 14 checks: 1 same-address, 8 against both tones of addresses 7
            ' to 10, and 5 against 11 to 15.
            If CSng(Ch3Address6Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 6's same-address check, number 196.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 7 Tone1, check 197.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 7 Tone2, check 198.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 8 Tone1, check 199.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 8 Tone2, check 200.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 9 Tone1, check 201.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 9 Tone2, check 202.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 10 Tone1, check 203.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 10 Tone2, check 204.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 11 Tone1, check 205.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 12 Tone1, check 206.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 13 Tone1, check 207.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 14 Tone1, check 208.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone1 against address 15 Tone1, check 209, ending this block.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' This block holds checks 210 to 222.
        If Not (Ch3Address6Tone2MaskedTextBox.Text) = "    ." Then
            ' Address 6 Tone2 leads 13 checks.
            If CSng(Ch3Address6Tone2MaskedTextBox.Text) <> 0 Then
                ' Address 6 Tone2 against address 7 Tone1, check 210.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address7Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 7 Tone2, check 211.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 8 Tone1, check 212.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 8 Tone2, check 213.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 9 Tone1, check 214.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 9 Tone2, check 215.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 10 Tone1, check 216.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 10 Tone2, check 217.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 11 Tone1, check 218.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 12 Tone1, check 219.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 13 Tone1, check 220.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 14 Tone1, check 221.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 6 Tone2 against address 15 Tone1, check 222, ending address 6's blocks.
                If Not ToneFrequencySeparationCheckOK(Ch3Address6Tone2MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address6Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 7 non zero frequency pair check with pairs from address 7 to address 15

        If Not (Ch3Address7Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 7 Tone1 leads 12 checks: 1 same-address, 6 against addresses 8 to 10, and 5
            ' against 11 to 15.
            If CSng(Ch3Address7Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 7's same-address check, number 223.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone1 against address 8 Tone1, check 224.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If


                ' Address 7 Tone1 against address 8 Tone2, check 225.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone1 against address 9 Tone1, check 226.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone1 against address 9 Tone2, check 227.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone1 against address 10 Tone1, check 228.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone1 against address 10 Tone2, check 229.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone1 against address 11 Tone1, check 230.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone1 against address 12 Tone1, check 231.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone1 against address 13 Tone1, check 232.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone1 against address 14 Tone1, check 233.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone1 against address 15 Tone1, check 234, ending this block.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' This block holds checks 235 to 245. Its first two partners are address 8's boxes, the
        ' last address up to 10 that address 7 has not yet met tone by tone from this side.
        If Not (Ch3Address7Tone2MaskedTextBox.Text) = "    ." Then
            ' Address 7 Tone2 leads 11 checks.
            If CSng(Ch3Address7Tone2MaskedTextBox.Text) <> 0 Then
                ' Address 7 Tone2 against address 8 Tone1, check 235.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone2MaskedTextBox.Text, Ch3Address8Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If


                ' Address 7 Tone2 against address 8 Tone2, check 236.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone2MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone2 against address 9 Tone1, check 237.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone2 against address 9 Tone2, check 238.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone2MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone2 against address 10 Tone1, check 239.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone2 against address 10 Tone2, check 240.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone2MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone2 against address 11 Tone1, check 241.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone2MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone2 against address 12 Tone1, check 242.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone2MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone2 against address 13 Tone1, check 243.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone2MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone2 against address 14 Tone1, check 244.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone2MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 7 Tone2 against address 15 Tone1, check 245, ending address 7's blocks.
                If Not ToneFrequencySeparationCheckOK(Ch3Address7Tone2MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address7Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 8 non zero frequency pair check with pairs from address 8 to address 15

        If Not (Ch3Address8Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 8 Tone1 leads 10 checks: 1 same-address, 4 against addresses 9 and 10, and 5
            ' against 11 to 15.
            If CSng(Ch3Address8Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 8's same-address check, number 246.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text) Then
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone1 against address 9 Tone1, check 247.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone1 against address 9 Tone2, check 248.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone1 against address 10 Tone1, check 249.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone1 against address 10 Tone2, check 250.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone1 against address 11 Tone1, check 251.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone1 against address 12 Tone1, check 252.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone1 against address 13 Tone1, check 253.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone1 against address 14 Tone1, check 254.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone1 against address 15 Tone1, check 255, ending this block.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' This block holds checks 256 to 264.
        If Not (Ch3Address8Tone2MaskedTextBox.Text) = "    ." Then
            ' Address 8 Tone2 leads 9 checks.
            If CSng(Ch3Address8Tone2MaskedTextBox.Text) <> 0 Then
                ' Address 8 Tone2 against address 9 Tone1, check 256.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone2MaskedTextBox.Text, Ch3Address9Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone2 against address 9 Tone2, check 257.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone2MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone2 against address 10 Tone1, check 258.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone2 against address 10 Tone2, check 259.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone2MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone2 against address 11 Tone1, check 260.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone2MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone2 against address 12 Tone1, check 261.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone2MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone2 against address 13 Tone1, check 262.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone2MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone2 against address 14 Tone1, check 263.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone2MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 8 Tone2 against address 15 Tone1, check 264, ending address 8's blocks.
                If Not ToneFrequencySeparationCheckOK(Ch3Address8Tone2MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address8Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 9 non zero frequency pair check with pairs from address 9 to address 15

        If Not (Ch3Address9Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 9 Tone1 leads 8 checks: 1 same-address, 2 against address 10, and 5 against
            ' 11 to 15.
            If CSng(Ch3Address9Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 9's same-address check, number 265.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address9Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text) Then
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If


                ' Address 9 Tone1 against address 10 Tone1, check 266.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone1MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone1 against address 10 Tone2, check 267.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone1 against address 11 Tone1, check 268.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone1MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone1 against address 12 Tone1, check 269.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone1MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone1 against address 13 Tone1, check 270.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone1 against address 14 Tone1, check 271.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone1 against address 15 Tone1, check 272, ending this block.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' This block holds checks 273 to 279.
        If Not (Ch3Address9Tone2MaskedTextBox.Text) = "    ." Then
            ' Address 9 Tone2 leads 7 checks.
            If CSng(Ch3Address9Tone2MaskedTextBox.Text) <> 0 Then
                ' Address 9 Tone2 against address 10 Tone1, check 273.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone2MaskedTextBox.Text, Ch3Address10Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone2 against address 10 Tone2, check 274. Together with checks 266
                ' and 267 and pass one's last pair check, this completes every comparison between
                ' addresses 9 and 10.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone2MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone2 against address 11 Tone1, check 275.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone2MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone2 against address 12 Tone1, check 276.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone2MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone2 against address 13 Tone1, check 277.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone2MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone2 against address 14 Tone1, check 278.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone2MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 9 Tone2 against address 15 Tone1, check 279, ending address 9's blocks.
                If Not ToneFrequencySeparationCheckOK(Ch3Address9Tone2MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address9Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 10 non zero frequency pair check with pairs from address 10 to address 15

        If Not (Ch3Address10Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 10 Tone1 leads 6 checks: the same-address check and the five against 11 to
            ' 15, since no address up to 10 lies above it. Across addresses 1 to 10 the Tone1 and
            ' Tone2 blocks lead 290 checks. With the 10 among 11 to 15, pass two comes to 300.
            If CSng(Ch3Address10Tone1MaskedTextBox.Text) <> 0 Then
                ' This is the last same-address check. Addresses 11 to 15 have none, because only
                ' their Tone1 box is read.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address10Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text) Then
                    ' Address 10's same-address check, number 280.
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 10 Tone1 against address 11 Tone1, check 281.
                If Not ToneFrequencySeparationCheckOK(Ch3Address10Tone1MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 10 Tone1 against address 12 Tone1, check 282.
                If Not ToneFrequencySeparationCheckOK(Ch3Address10Tone1MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 10 Tone1 against address 13 Tone1, check 283.
                If Not ToneFrequencySeparationCheckOK(Ch3Address10Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 10 Tone1 against address 14 Tone1, check 284.
                If Not ToneFrequencySeparationCheckOK(Ch3Address10Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 10 Tone1 against address 15 Tone1, check 285. Address 10 Tone1 reaches
                ' its 24 comparisons as 18 partner calls from addresses 1 to 9, 1 same-address and
                ' the 5 it leads here.
                If Not ToneFrequencySeparationCheckOK(Ch3Address10Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address10Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        ' This block holds checks 286 to 290 and is the last one that calls
        ' ToneFrequencySeparationCheckOK. Address 10 Tone2 is never a lead against any address up
        ' to 10, since none lies above it.
        If Not (Ch3Address10Tone2MaskedTextBox.Text) = "    ." Then
            ' Address 10 Tone2 leads 5 checks, one against Tone1 of each of addresses 11 to 15.
            If CSng(Ch3Address10Tone2MaskedTextBox.Text) <> 0 Then
                ' Address 10 Tone2 against address 11 Tone1, check 286.
                If Not ToneFrequencySeparationCheckOK(Ch3Address10Tone2MaskedTextBox.Text, Ch3Address11Tone1MaskedTextBox.Text) Then
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 10 Tone2 against address 12 Tone1, check 287.
                If Not ToneFrequencySeparationCheckOK(Ch3Address10Tone2MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 10 Tone2 against address 13 Tone1, check 288.
                If Not ToneFrequencySeparationCheckOK(Ch3Address10Tone2MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 10 Tone2 against address 14 Tone1, check 289.
                If Not ToneFrequencySeparationCheckOK(Ch3Address10Tone2MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 10 Tone2 against address 15 Tone1, check 290, after which only the 10
                ' comparisons among addresses 11 to 15 remain.
                If Not ToneFrequencySeparationCheckOK(Ch3Address10Tone2MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address10Tone2MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 11 non zero frequency pair check with pairs from address 11 to address 15

        If Not (Ch3Address11Tone1MaskedTextBox.Text) = "    ." Then
            ' Among addresses 11 to 15 the comparisons use ToneFrequencyNotEqualSeparationCheckOK.
            ' This is the same helper as the same-address Tone1/Tone2 check. Addresses 1 to 10
            ' reach these boxes through ToneFrequencySeparationCheckOK instead. Changing
            ' ToneFrequencyNotEqualSeparationCheckOK therefore changes both the same-address
            ' checks and this section.
            If CSng(Ch3Address11Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 11 leads four checks, against 12 to 15. Address 12 leads three, 13 two
                ' and 14 one, so this last section makes 10 comparisons in all.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address11Tone1MaskedTextBox.Text, Ch3Address12Tone1MaskedTextBox.Text) Then
                    ' Address 11 against address 12, check 291. On failure only the two Tone1
                    ' boxes are marked, since no other box of these addresses is read.
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 11 against address 13, check 292.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address11Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 11 against address 14, check 293.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address11Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 11 against address 15, check 294, ending address 11's block.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address11Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address11Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 12 non zero frequency pair check with pairs from address 12 to address 15

        If Not (Ch3Address12Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 12 leads checks 295 to 297. If its Tone1 is blank or 0, all three are
            ' skipped, though address 11 has still compared its own Tone1 with address 12 in the
            ' block above.
            If CSng(Ch3Address12Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 12 against address 13, check 295.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address12Tone1MaskedTextBox.Text, Ch3Address13Tone1MaskedTextBox.Text) Then
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 12 against address 14, check 296.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address12Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 12 against address 15, check 297.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address12Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address12Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 13 non zero frequency pair check with pairs from address 13 to address 15

        If Not (Ch3Address13Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 13 leads checks 298 and 299, against addresses 14 and 15.
            If CSng(Ch3Address13Tone1MaskedTextBox.Text) <> 0 Then
                ' Address 13 against address 14, check 298.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address13Tone1MaskedTextBox.Text, Ch3Address14Tone1MaskedTextBox.Text) Then
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If

                ' Address 13 against address 15, check 299.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address13Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address13Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If

        'Address 14 non zero frequency pair check with pairs from address 14 to address 15

        If Not (Ch3Address14Tone1MaskedTextBox.Text) = "    ." Then
            ' Address 14 against 15 closes the routine. Address 15 leads no block of its own,
            ' since no higher address exists. Its Tone1 is only ever the second argument, reached
            ' from each of addresses 1 to 14, and it is never screened for blank or zero.
            If CSng(Ch3Address14Tone1MaskedTextBox.Text) <> 0 Then
                ' Check 300. The 25 tone boxes read in pass two taken two at a time give 25 × 24 /
                ' 2 = 300, so each box meets every other box once. With the 45 pair checks of pass
                ' one, one full call makes up to 345 helper calls.
                If Not ToneFrequencyNotEqualSeparationCheckOK(Ch3Address14Tone1MaskedTextBox.Text, Ch3Address15Tone1MaskedTextBox.Text) Then
                    Ch3Address14Tone1MaskedTextBox.BackColor = Color.Red
                    Ch3Address15Tone1MaskedTextBox.BackColor = Color.Red
                    General3ToneFrequencySeparationError = True
                End If
            End If
        End If


        Catch ex As System.InvalidCastException
            ' A tone box left holding text that does not read as a number stops the checks here.
            ' It counts as the page's exception error, whichever tone box called this.
            General3ToneFrequencyExceptionError = True
        End Try
    End Sub


End Class
