Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks every channel 5 tone against every other tone. For each test that fails, the boxes
    ''' involved turn red and General5ToneFrequencySeparationError is set. There are two passes. The
    ''' first compares the tone pairs of addresses 1 to 10, address against address, through
    ''' Module1.ToneFrequencyPairNotEqualCheckOK. The second compares each single tone with each
    ''' later tone. Addresses 11 to 15 have only a Tone1 box and take part in the second pass only.
    ''' Nothing here sets a colour back or sets the flag to False, so any reset has to happen before
    ''' this runs. There is no early exit, so every failing pair is marked, not just the first one
    ''' found.
    ''' </summary>
    Sub WholeChannel5ToneFrequencySeparationCheckOk()
        ' The Try wraps both passes, so one handler serves the whole method. Only
        ' System.InvalidCastException is caught. That covers a CSng failure in any guard, and also
        ' that same exception type raised inside Module1.ToneFrequencyPairNotEqualCheckOK,
        ' ToneFrequencyNotEqualSeparationCheckOK or ToneFrequencySeparationCheckOK, and the Catch
        ' cannot tell these apart. Any other exception type leaves the method and reaches the
        ' caller. The red marks and the separation flag then stand as they were at that moment,
        ' and the exception flag is left untouched.
        Try
        'Check separation between frequencies between all addresses

        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address1Tone2MaskedTextBox.Text, _
        Ch5Address2Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text) = False Then

            ' One result covers all four values, so all four boxes turn red. The test gives no
            ' sign of which single tone caused the failure. The second pass below marks only the
            ' two boxes that clash.
            Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
            ' The four colour assignments have no test between them, so once the helper returns
            ' False all four run. Colour is the only per-box record this method keeps. Nothing
            ' counts how many tests a box failed, so after the run a box turned red by one test
            ' looks the same as one turned red by twenty. Setting Color.Red on a box that is
            ' already red has no further effect, which lets many tests mark the same box without
            ' any bookkeeping.
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 2's boxes are marked here as the right-hand pair. The address 2 row marks
            ' them again as the left-hand pair, against addresses 3 to 10. In this pass address 2
            ' therefore takes part in 1 + 8 = 9 tests, the same count as every address from 1 to
            ' 10.
            Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
            ' The Tone2 box of address 2 is marked even if it holds the blank layout. In this pass
            ' the marking follows the helper's result alone, and the method never looks at the
            ' texts itself before calling it.
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
            ' The flag is only ever set to True in this method, so a later passing test cannot
            ' undo an earlier failure.
            General5ToneFrequencySeparationError = True
        End If
        ' The first pass tests each pair of addresses once, lower number first: address 1 against
        ' 2 to 10, address 2 against 3 to 10, and so on. That makes 9 + 8 + ... + 1 = 45 tests. A
        ' reverse order such as 3 against 1 is never tested.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address1Tone2MaskedTextBox.Text, _
         Ch5Address3Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text) = False Then

            ' A box can be marked by both passes. A four-box mark from this pass stays even when
            ' the second pass finds only one of those tones in conflict.
            Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
            ' Address 1's boxes are the left pair in all 9 tests of this first row, against
            ' addresses 2 to 10. The first of those tests to return False turns them red, and the
            ' later ones leave them red. A red address 1 box after this pass says only that at
            ' least one of its 9 tests returned False.
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
            ' The flag assignment sits inside the If, so a test whose helper returns True touches
            ' neither the colours nor the flag. If all 45 first-pass tests pass, the flag keeps
            ' whatever value it had when the method was entered.
            General5ToneFrequencySeparationError = True
        End If
        ' No first-pass test checks for blank boxes beforehand. The texts, blank layout included,
        ' go to Module1.ToneFrequencyPairNotEqualCheckOK as they are, so how a blank pair is
        ' judged depends on that helper.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address1Tone2MaskedTextBox.Text, _
         Ch5Address4Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text) = False Then

            ' The order of the tests does not change the outcome, because each one can only add
            ' red boxes and set the flag, never remove them.
            Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
            ' A failure here and a failure in the address 1 against 3 test both mark the same two
            ' address 1 boxes. Only the colour of address 3's or address 4's boxes shows which of
            ' the two tests returned False.
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Every first-pass call passes the lower address's Tone1 and Tone2 first and the higher
        ' address's Tone1 and Tone2 second. Keeping that argument order in any new or changed row
        ' keeps all 45 calls consistent with one another, whatever the helper does with the
        ' positions.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address1Tone2MaskedTextBox.Text, _
         Ch5Address5Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then

            ' Address 5 is the right pair in 4 first-pass tests, from the rows of addresses 1 to
            ' 4, and the left pair in the 5 tests of its own row, 9 in all.
            Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
            ' A True result from this helper changes nothing, so a pass in which every call
            ' returns True leaves all 20 two-tone boxes with whatever colour they had on entry.
            General5ToneFrequencySeparationError = True
        End If
        ' Each test reads the .Text properties afresh, and nothing is stored between tests.
        ' Address 1 Tone1's text, for example, is read 9 times in this pass. It is read twice more
        ' in its guard in the second pass, once for the comparison with the blank layout and once
        ' for CSng, and 24 times inside its block. That makes 35 reads in all.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address1Tone2MaskedTextBox.Text, _
         Ch5Address6Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then

            ' Marks from this test fall on address 1 and address 6 only. The boxes of addresses 2
            ' to 5 are not touched by it, even though they come between the two in the list.
            Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' The address 1 row runs only to address 10. Addresses 11 to 15 never appear in the first
        ' pass, so a clash involving one of them can turn boxes red only through the second pass,
        ' where just the two compared boxes are marked.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address1Tone2MaskedTextBox.Text, _
         Ch5Address7Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then

            Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
            ' Address 7's boxes can take up to 9 marks from this pass, 6 as the right pair from
            ' the rows of addresses 1 to 6 and 3 as the left pair in their own row. The result
            ' looks the same whether one or all nine of those tests returned False.
            Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' This is the 7th of the 45 first-pass tests. Address 1 against each of addresses 2
        ' through 7 came before it.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address1Tone2MaskedTextBox.Text, _
         Ch5Address8Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then

            Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Address 1 against address 9 is the 8th test. Only address 10 remains in this row after
        ' it.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address1Tone2MaskedTextBox.Text, _
         Ch5Address9Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then

            Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
            ' A blank address 9 reaches the helper here just as a filled one does. If the helper
            ' returns False for it, address 9's boxes turn red even though the second pass would
            ' skip every test that has them as the left box.
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Address 1 against address 10 is the 9th and last test of this row. Address 1 appears in
        ' no later first-pass test, so the 36 tests that follow deal with addresses 2 to 10 only.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address1Tone2MaskedTextBox.Text, _
         Ch5Address10Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then

            ' If this test returns False, address 1 Tone1 and Tone2 turn red even when the tones
            ' of address 10 are the ones at fault. The first pass never narrows the mark to one
            ' side of the pair.
            Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' At the end of the address 1 row the flag may already be True. Nothing between here
            ' and the end of the method reads it, so every remaining test still runs.
            General5ToneFrequencySeparationError = True
        End If
        ' Address 2 starts at address 3 because its pair with address 1 was tested in the row
        ' above, which leaves 8 tests.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text, _
        Ch5Address3Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text) = False Then

            ' Address 2's boxes may already be red from the address 1 against 2 test. A failure
            ' here leaves them red and adds address 3's two boxes.
            Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' This is the 11th of the 45 tests: 9 in the address 1 row, then address 2 against 3, then
        ' this one.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text, _
         Ch5Address4Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text) = False Then

            Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text, _
         Ch5Address5Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then

            Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Address 6 is the right pair here for the second time, after its test against address 1.
        ' It is the right pair 5 times, from the rows of addresses 1 to 5, before its own row
        ' begins.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text, _
         Ch5Address6Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then

            Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text, _
         Ch5Address7Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then

            Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' As in the address 1 row, the call is made even if address 2 or address 8 holds the blank
        ' layout. A False result marks all four boxes, blank ones included.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text, _
         Ch5Address8Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then

            Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text, _
         Ch5Address9Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then

            Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' This closes the address 2 row as the 17th first-pass test, 9 + 8.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text, _
         Ch5Address10Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then

            Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Address 3 is tested against 4 to 10, 7 tests. Its pairs with 1 and 2 are already done.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text, _
        Ch5Address4Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text) = False Then

            ' Address 3's boxes become the left pair from here on. They were already the right
            ' pair twice, against addresses 1 and 2, so address 3 also ends with 2 + 7 = 9
            ' first-pass tests.
            Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' This is the 19th test: 17 in the first two rows, then address 3 against 4, then this
        ' one.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text, _
         Ch5Address5Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then

            Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text, _
         Ch5Address6Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then

            Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text, _
         Ch5Address7Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then

            Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Each first-pass helper call receives four texts and returns a single result, so this
        ' method cannot tell which of the four values led to it. Finer marking is left to the
        ' second pass.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text, _
         Ch5Address8Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then

            Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text, _
         Ch5Address9Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then

            Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' This closes the address 3 row as the 24th test, 9 + 8 + 7.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text, _
         Ch5Address10Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then

            Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Address 4 is tested against 5 to 10, 6 tests.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text, _
        Ch5Address5Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then

            ' Address 4 against address 5 opens the address 4 row and is the 25th test.
            Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Address 4's two boxes can be marked in this pass from the 3 earlier rows, as the right
        ' pair, and from the 6 tests of their own row, as the left pair.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text, _
         Ch5Address6Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then

            Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text, _
         Ch5Address7Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then

            Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text, _
         Ch5Address8Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then

            Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text, _
         Ch5Address9Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then

            Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' This closes the address 4 row as the 30th test.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text, _
         Ch5Address10Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then

            Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Address 5 is tested against 6 to 10, 5 tests.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text, _
        Ch5Address6Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then

            ' Address 5 against address 6 is the 31st test and opens a row of 5.
            Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text, _
         Ch5Address7Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then

            Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text, _
         Ch5Address8Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then

            Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text, _
         Ch5Address9Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then

            Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' This closes the address 5 row as the 35th test, 9 + 8 + 7 + 6 + 5.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text, _
         Ch5Address10Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then

            Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Address 6 is tested against 7 to 10, 4 tests.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text, _
        Ch5Address7Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then

            ' Address 6 against address 7 is the 36th test. This row holds 4 tests.
            Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text, _
         Ch5Address8Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then

            Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text, _
         Ch5Address9Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then

            Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' This closes the address 6 row as the 39th test.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text, _
         Ch5Address10Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then

            Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Address 7 is tested against 8 to 10, 3 tests.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text, _
        Ch5Address8Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then

            ' Address 7 against address 8 is the 40th test and opens a row of 3.
            Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text, _
         Ch5Address9Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then

            Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' This closes the address 7 row as the 42nd test.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text, _
         Ch5Address10Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then

            Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' Address 8 is tested against 9 and 10, 2 tests.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text, _
        Ch5Address9Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then

            ' Address 8 against address 9 is the 43rd test. Only 2 first-pass tests remain after
            ' it.
            Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' This is the 44th test. Address 10 is the right pair in all 9 of its first-pass tests,
        ' and this is the 8th of them.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text, _
         Ch5Address10Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then

            Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
            General5ToneFrequencySeparationError = True
        End If
        ' This is the last test of the first pass. Address 10 has no later address among 1 to 10,
        ' so it needs no row of its own.
        If Module1.ToneFrequencyPairNotEqualCheckOK(Ch5Address9Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text, _
         Ch5Address10Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then

            ' Address 10 is marked here as the right pair for the 9th time. It is never the left
            ' pair in this pass.
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
            ' After this assignment the first pass is complete. The flag may be True from any of
            ' the 45 tests, but the second pass below runs in full either way, since no line reads
            ' the flag before it.
            General5ToneFrequencySeparationError = True
        End If
        '*******************************************************
        'Channel 5, Address 1, frequency 1 check
        If Ch5Address1Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address1Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address1Tone2MaskedTextBox.Text) = False Then
                'Not equal check failed
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                ' The test between an address's own two tones is made only here, in the Tone1
                ' block. The Tone2 block of the same address leaves it out, since it would compare
                ' the same two boxes again. The test sits inside the guard on Tone1, so it is
                ' skipped whenever Tone1 is blank or zero.
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                ' The own-pair test uses ToneFrequencyNotEqualSeparationCheckOK, while the
                ' cross-address tests below use ToneFrequencySeparationCheckOK. The two tones of
                ' one address and two tones from different addresses can therefore be judged by
                ' different rules, and a change to either helper affects only its own kind of pair
                ' among addresses 1 to 10.
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 2
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address2Tone1MaskedTextBox.Text) = False Then
                ' In this pass only the two boxes that were compared turn red, unlike the four-box
                ' marking of the first pass. With every guarded box filled, the pass makes 300
                ' tests, one for each pair among the 25 tone boxes (25 × 24 / 2 = 300).
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 1 Tone1 is the left box in all 24 tests of this block, so any failure
                ' here turns it red, and only the partner varies. After the run, a red partner box
                ' may come from this block, from another block or from the first pass, because the
                ' colour does not record its source.
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                ' This block is the first of the second pass, so a failing test here is the
                ' earliest point at which the second pass can set the flag.
                General5ToneFrequencySeparationError = True
            End If
            ' Tone1 is also tested against the other address's Tone2, since it can clash with
            ' either tone. That makes two tests for each of addresses 2 to 10.
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text) = False Then
                ' Address 2 Tone2 is the partner here, in the address 1 Tone2 block and in address
                ' 2's own-pair test. That is 3 tests before its own guarded block adds 21 more, 24
                ' in all, one for each of the other 24 tone boxes. Every box reaches that same
                ' total when no guard skips a block.
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 3
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address3Tone1MaskedTextBox.Text) = False Then
                ' Address 3 Tone1 is a partner in 4 tests before its own block, one from each
                ' Tone1 and Tone2 block of addresses 1 and 2. If it is blank or zero, its own 20
                ' tests are skipped, but those 4 still pass its text to the helper and can still
                ' turn it red.
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            ' Only the left box of each test is guarded. The partner box, here address 3 Tone2, is
            ' passed as it stands. A blank or zero partner therefore still reaches
            ' ToneFrequencySeparationCheckOK, and the result for it depends on that helper.
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 4
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address4Tone1MaskedTextBox.Text) = False Then
                ' If address 1 Tone1 is blank or zero, all 24 tests of this block are skipped,
                ' this one included. Address 4 Tone1 is then tested against address 1 only from
                ' the address 1 Tone2 block and from the four-box test of the first pass.
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            ' Address 1 Tone1 against address 4 Tone2 is the 7th of this block's 24 tests: the
            ' own-pair test, two for address 2, two for address 3, then address 4 Tone1, then this
            ' one.
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 5
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address5Tone1MaskedTextBox.Text) = False Then
                ' Both arguments are handed over as raw text. Any conversion, comparison or
                ' rounding of the two tones happens inside ToneFrequencySeparationCheckOK and is
                ' not visible here.
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 6
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address6Tone1MaskedTextBox.Text) = False Then
                ' Each cross test marks exactly two boxes. A clash found here between address 1
                ' Tone1 and address 6 Tone1 leaves address 6 Tone2 untouched, whereas a False from
                ' the first-pass test of address 1 against address 6 marks all four boxes of the
                ' two addresses.
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            ' Address 7 Tone2 is the partner here. Before its own block it is a partner in 13
            ' tests, and this is the first of them.
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                ' A blank or zero address 1 Tone1 cannot be marked by this block, because the
                ' guard skips it. It can still turn red through the first pass, where its text
                ' goes to the helper as it stands.
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            ' The Tone2 box of address 9 appears here as a partner. Its own block comes much later
            ' and looks only forward, to address 10 and addresses 11 to 15.
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            ' This is the 19th of address 1 Tone1's 24 tests and the last against a two-tone
            ' address: the own-pair test plus 9 × 2 cross tests. The 5 that follow are against
            ' addresses 11 to 15.
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                ' Addresses 11 to 15 have only a Tone1 box, so each costs one test instead of two.
                ' Address 1 Tone1 therefore runs 1 + 9 × 2 + 5 = 24 tests in all.
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 11 Tone1 is a partner in 20 tests, one from each Tone1 and Tone2 block
                ' of addresses 1 to 10, and the left box in only the 4 of its own block. A blank
                ' or zero address 11 therefore still reaches ToneFrequencySeparationCheckOK in
                ' those 20 tests.
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 12 Tone1 is a partner in 21 tests in all: 20 from addresses 1 to 10 and
                ' one from the address 11 block.
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 13 Tone1 is a partner in 22 tests, adding one each from the address 11
                ' and address 12 blocks to the 20 from addresses 1 to 10.
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 14 Tone1 is a partner in 23 tests and is the left box only in the last
                ' test of the method, against address 15.
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                ' Address 15 is the highest address, so the row for address 1 Tone1 ends here.
                Ch5Address1Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 15 Tone1 has no guarded block, so it takes part in all 24 of its tests
                ' as the partner: 20 from addresses 1 to 10 and 4 from addresses 11 to 14. Its
                ' text reaches a helper in every one of them, whether blank, zero or a number.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                ' When this block ends, 24 of the 300 second-pass tests have run, provided address
                ' 1 Tone1 passed its guard.
                General5ToneFrequencySeparationError = True
            End If
        End If
        ' A box whose text is exactly "    ." (four spaces and a point, the mask with no digits in
        ' it) counts as not entered, and all its tests are skipped. AndAlso keeps CSng from
        ' running on that blank text at all. The CSng value is then used as a Boolean, so 0 reads
        ' as False. A tone of 0 is therefore skipped like a blank one, and any other number runs
        ' the tests. Text that CSng cannot convert raises an exception that is caught only at the
        ' end of the method. That ends the checks, and the red marks and the flag set up to that
        ' point stay as they are. If the mask layout changes, this literal has to change with it.
        If Ch5Address1Tone2MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address1Tone2MaskedTextBox.Text) Then
            'Address 1 to address 2
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address2Tone1MaskedTextBox.Text) = False Then
                ' Address 1 Tone2 may be red before this block starts, from the first pass or from
                ' the own-pair test in the address 1 Tone1 block. This block gives it 23 more
                ' tests as the left box.
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            ' Address 1 Tone2 runs 9 × 2 + 5 = 23 tests. Its test against its own Tone1 was
            ' already made in the Tone1 block.
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 3
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address3Tone1MaskedTextBox.Text) = False Then
                ' Address 1 Tone2 against address 3 Tone1 is tested here and nowhere else in this
                ' pass. The address 3 Tone1 block only looks forward to address 4, so a clash
                ' between these two boxes can be marked in the second pass only from this block.
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            ' If address 1 Tone1 was blank or zero, address 1 Tone2 misses its own-pair test and
            ' ends with 23 second-pass tests instead of 24, all of them in this block.
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 4
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address4Tone1MaskedTextBox.Text) = False Then
                ' The guard above looks at Tone2 only. A blank Tone1 of address 1 does not stop
                ' this block, and a blank Tone2 does not stop the Tone1 block.
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 5
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address5Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then
                ' After this test, address 1 Tone2 has been compared with both tones of addresses
                ' 2 to 5, 8 of its 23 tests here.
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 6
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address6Tone1MaskedTextBox.Text) = False Then
                ' Only the two compared boxes are marked. Address 6 Tone2 and address 1 Tone1 stay
                ' as they were unless another test marks them.
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                ' A helper returning False for a blank partner turns that blank box red here. A
                ' box with no tone entered can therefore still show red after the run.
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                ' This is the 17th test of the block. The Tone2 test that follows is the 18th and
                ' the last against a two-tone address.
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                ' As in the Tone1 block, from address 11 on only Tone1 exists, so there is one
                ' test per address.
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                ' As in the Tone1 block, each of addresses 12 to 15 costs one test here, because
                ' only their Tone1 box exists.
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 1 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address1Tone2MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                ' When this block ends, 47 second-pass tests have run if both guards of address 1
                ' passed, 24 + 23.
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 2, frequency 1 check
        If Ch5Address2Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address2Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text) = False Then
                ' Address 2 Tone1 makes 1 + 8 × 2 + 5 = 22 tests. It starts at address 3 because
                ' both tones of address 2 were already tested against both tones of address 1 in
                ' the blocks above.
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                ' If address 2 Tone1 is blank or zero, this own-pair test is skipped and address 2
                ' Tone2 takes part in 23 tests instead of 24. A blank address 2 Tone2, on the
                ' other hand, is still passed to the helper here as it stands.
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 3
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address3Tone1MaskedTextBox.Text) = False Then
                ' Address 2 Tone1 was a partner twice before this block, in the two address 1
                ' blocks. The 22 tests here bring it to 24.
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 4
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address4Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text) = False Then
                ' From address 2 on, each Tone1 block starts one address later than the block
                ' before it. Every pair of boxes is met once, from the block of whichever box
                ' comes first in the list.
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 5
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address5Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then
                ' The partner's Tone2 box is marked on its own here. Its address's Tone1 box turns
                ' red only if its own test fails.
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 6
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address6Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                ' This test and the next cover both tones of address 8 against address 2 Tone1.
                ' The address 2 Tone2 block repeats the same two partners with its own box on the
                ' left.
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                ' Address 2 Tone1 against address 11 is the 18th of this block's 22 tests: the
                ' own-pair test, 8 × 2 cross tests, then this one.
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                ' When this block ends, 69 second-pass tests have run if every guard so far
                ' passed, 24 + 23 + 22.
                General5ToneFrequencySeparationError = True
            End If
        End If
        ' Address 2 Tone2 makes 8 × 2 + 5 = 21 tests. A blank or zero Tone2 skips only these;
        ' Tone1 of the same address is still checked above.
        If Ch5Address2Tone2MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address2Tone2MaskedTextBox.Text) Then
            'Address 2 to address 3
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address3Tone1MaskedTextBox.Text) = False Then
                ' Address 2 Tone2 reaches this block with 3 partner tests behind it, from the
                ' address 1 Tone1 and Tone2 blocks and from the own-pair test in the address 2
                ' Tone1 block. The 21 tests here bring it to 24.
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 4
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address4Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 5
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address5Tone1MaskedTextBox.Text) = False Then
                ' A guard failing on blank or zero text skips this whole block of 21. The partners
                ' it would have met, such as address 5 Tone1, are still tested against address 2
                ' Tone2 in the first pass, through the four-box test of addresses 2 and 5.
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 6
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address6Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                ' Address 9 Tone1 is the partner here for the 13th of its 16 partner tests, which
                ' come from the blocks of addresses 1 to 8 and from address 9's own-pair test.
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                ' A blank or zero address 2 Tone2 means this test never runs, and address 11 is
                ' then compared with address 2 only through address 2 Tone1. Addresses 11 to 15
                ' take no part in the first pass.
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 2 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address2Tone2MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                ' This ends the address 2 Tone2 block. When no guard has skipped a block, 90
                ' second-pass tests have run, 24 + 23 + 22 + 21.
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 3, frequency 1 check
        If Ch5Address3Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address3Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text) = False Then
                ' Address 3 Tone1 makes 1 + 7 × 2 + 5 = 20 tests, starting at address 4.
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 3 Tone1 comes in with 4 partner tests behind it, from the four blocks of
                ' addresses 1 and 2. The 20 here bring it to 24.
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 4
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address4Tone1MaskedTextBox.Text) = False Then
                ' This is the first cross test in this pass between addresses 3 and 4. In the
                ' first pass the same two addresses met once, in a single four-box test.
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 5
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address5Tone1MaskedTextBox.Text) = False Then
                ' The block follows the same order as the earlier ones, each later address in
                ' turn, Tone1 before Tone2. That keeps a given pair in the same relative place in
                ' every block.
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 6
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address6Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                ' Address 9 Tone1 is marked here as a partner. Its own block is reached only after
                ' addresses 4 to 8 have had theirs, so a CSng failure in any of those guards would
                ' leave its own block unrun.
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                ' Address 11 Tone1 is the partner here for the 5th time, after the four blocks of
                ' addresses 1 and 2.
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                ' After this block, 110 second-pass tests have run if no guard skipped a block.
                Ch5Address3Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        ' Address 3 Tone2 makes 7 × 2 + 5 = 19 tests.
        If Ch5Address3Tone2MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address3Tone2MaskedTextBox.Text) Then

            'Address 3 to address 4
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address4Tone1MaskedTextBox.Text) = False Then
                ' Address 3 Tone2 has 5 partner tests behind it: one each from the four blocks of
                ' addresses 1 and 2, and the own-pair test in the address 3 Tone1 block. These 19
                ' make 24.
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 5
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address5Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 6
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address6Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then
                ' A False result here marks only address 3 Tone2 and address 6 Tone2. The four-box
                ' mark for addresses 3 and 6 can come only from the first pass.
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                ' This test and the next cover address 10, the last two-tone address. Only the 5
                ' single-tone addresses remain in this block after them.
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 3 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address3Tone2MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.Red
                ' After this block, 129 second-pass tests have run, counting all six blocks of
                ' addresses 1 to 3.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 4, frequency 1 check
        If Ch5Address4Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address4Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text) = False Then
                ' Address 4 Tone1 makes 1 + 6 × 2 + 5 = 18 tests.
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 4 Tone1 arrives with 6 partner tests, one from each of the six blocks of
                ' addresses 1 to 3. The 18 here make 24.
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 5
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address5Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 6
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address6Tone1MaskedTextBox.Text) = False Then
                ' An InvalidCastException from a later guard leaves the marks made here in place.
                ' The Catch changes no colour.
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                ' Address 9's two boxes are reached here as partners. They stay partners until
                ' address 9's own blocks, which look forward to address 10 only.
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                ' Address 11 Tone1 is a partner here for the 7th time, one for each of the Tone1
                ' and Tone2 blocks of addresses 1 to 3, plus this one.
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone1MaskedTextBox.BackColor = Color.Red
                ' After this block, 147 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        ' Address 4 Tone2 makes 6 × 2 + 5 = 17 tests.
        If Ch5Address4Tone2MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address4Tone2MaskedTextBox.Text) Then
            'Address 4 to address 5
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address5Tone1MaskedTextBox.Text) = False Then
                ' Address 4 Tone2 has 7 partner tests behind it, one from each of the six blocks
                ' of addresses 1 to 3 and the own-pair test in the address 4 Tone1 block. The 17
                ' here make 24.
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 6
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address6Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                ' Any pair the guard here skips is not tested again from the other side, since
                ' address 7's blocks look forward only. Address 4 Tone2 against address 7 Tone2 is
                ' met only in this block or, as part of a four-box test, in the first pass.
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                ' Address 10 Tone1 is a partner here. It is a partner in 18 tests in all before
                ' its own block, which adds only 6.
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 4 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address4Tone2MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.Red
                ' After this block, 164 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 5, frequency 1 check
        If Ch5Address5Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address5Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text) = False Then
                ' Address 5 Tone1 makes 1 + 5 × 2 + 5 = 16 tests.
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 5 Tone1 arrives with 8 partner tests, one from each block of addresses 1
                ' to 4. The 16 here make 24.
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 6
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address6Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                ' From this point on, every box still to be the left box has more tests behind it
                ' than ahead, so a blank or zero guard skips fewer and fewer of its tests.
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                ' Address 5 Tone1 against address 11 is the 12th of this block's 16 tests: the
                ' own-pair test, 5 × 2 cross tests, then this one.
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone1MaskedTextBox.BackColor = Color.Red
                ' After this block, 180 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        ' Address 5 Tone2 makes 5 × 2 + 5 = 15 tests.
        If Ch5Address5Tone2MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address5Tone2MaskedTextBox.Text) Then
            'Address 5 to address 6
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address6Tone1MaskedTextBox.Text) = False Then
                ' Address 5 Tone2 has 9 partner tests behind it: eight from the blocks of
                ' addresses 1 to 4 and one from the own-pair test in the address 5 Tone1 block.
                ' The 15 here make 24.
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                ' Both tones of address 8 are compared with address 5 Tone2 here and with address
                ' 5 Tone1 in the block above, which covers the four combinations of those two
                ' addresses.
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 5 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address5Tone2MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.Red
                ' After this block, 195 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 6, frequency 1 check
        If Ch5Address6Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address6Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text) = False Then
                ' Address 6 Tone1 makes 1 + 4 × 2 + 5 = 14 tests.
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 6 Tone1 arrives with 10 partner tests, one from each block of addresses
                ' 1 to 5. The 14 here make 24.
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                ' The test is skipped only through address 6 Tone1's guard. A blank address 9
                ' Tone1 is still passed to the helper as the partner.
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone1MaskedTextBox.BackColor = Color.Red
                ' After this block, 209 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        ' Address 6 Tone2 makes 4 × 2 + 5 = 13 tests.
        If Ch5Address6Tone2MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address6Tone2MaskedTextBox.Text) Then

            'Address 6 to address 7
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address7Tone1MaskedTextBox.Text) = False Then
                ' Address 6 Tone2 has 11 partner tests behind it, ten from the blocks of addresses
                ' 1 to 5 and the own-pair test in the address 6 Tone1 block. The 13 here make 24.
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                ' This is the 7th of the block's 13 tests, after both tones of addresses 7, 8 and
                ' 9.
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 6 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address6Tone2MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.Red
                ' After this block, 222 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 7, frequency 1 check
        If Ch5Address7Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address7Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text) = False Then
                ' Address 7 Tone1 makes 1 + 3 × 2 + 5 = 12 tests.
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 7 Tone1 arrives with 12 partner tests, one from each block of addresses
                ' 1 to 6, and adds 12 of its own, an even split of its 24.
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                ' Address 10 Tone1 is met here as a partner for the 13th time. Only addresses 7, 8
                ' and 9 remain to meet it from their Tone1 and Tone2 blocks.
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone1MaskedTextBox.BackColor = Color.Red
                ' After this block, 234 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        ' Address 7 Tone2 makes 3 × 2 + 5 = 11 tests.
        If Ch5Address7Tone2MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address7Tone2MaskedTextBox.Text) Then

            'Address 7 to address 8
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone2MaskedTextBox.Text, Ch5Address8Tone1MaskedTextBox.Text) = False Then
                ' Address 7 Tone2 has 13 partner tests behind it, twelve from the blocks of
                ' addresses 1 to 6 and the own-pair test in the address 7 Tone1 block. The 11 here
                ' make 24.
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone2MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone2MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone2MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone2MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone2MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone2MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                ' Each single-tone address from 11 to 15 gets one test from every two-tone box, 20
                ' in all. The address 7 blocks supply 2 of those 20 for address 11.
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone2MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone2MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone2MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 7 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address7Tone2MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.Red
                ' After this block, 245 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 8, frequency 1 check
        If Ch5Address8Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address8Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text) = False Then
                ' Address 8 Tone1 makes 1 + 2 × 2 + 5 = 10 tests.
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 8 Tone1 arrives with 14 partner tests, one from each block of addresses
                ' 1 to 7. The 10 here make 24.
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                ' An address left blank keeps its partner tests. Address 11 Tone1 is still passed
                ' in here if it holds the blank layout, and the helper decides the result.
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address8Tone1MaskedTextBox.BackColor = Color.Red
                ' After this block, 255 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        ' Address 8 Tone2 makes 2 × 2 + 5 = 9 tests.
        If Ch5Address8Tone2MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address8Tone2MaskedTextBox.Text) Then

            'Address 8 to address 9
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone2MaskedTextBox.Text, Ch5Address9Tone1MaskedTextBox.Text) = False Then
                ' Address 8 Tone2 has 15 partner tests behind it, fourteen from the blocks of
                ' addresses 1 to 7 and the own-pair test in the address 8 Tone1 block. The 9 here
                ' make 24.
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone2MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone2MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone2MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone2MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone2MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone2MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone2MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 8 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address8Tone2MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                ' After this block, 264 second-pass tests have run if no guard skipped a block.
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 9, frequency 1 check
        If Ch5Address9Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address9Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address9Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text) = False Then
                ' Address 9 Tone1 makes 1 + 1 × 2 + 5 = 8 tests.
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 9 Tone1 arrives with 16 partner tests, one from each block of addresses
                ' 1 to 8. The 8 here make 24.
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 9 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone1MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 9 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone1MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 9 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone1MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 9 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 9 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 9 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address9Tone1MaskedTextBox.BackColor = Color.Red
                ' After this block, 272 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        ' Address 9 Tone2 makes 1 × 2 + 5 = 7 tests.
        If Ch5Address9Tone2MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address9Tone2MaskedTextBox.Text) Then

            'Address 9 to address 10
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone2MaskedTextBox.Text, Ch5Address10Tone1MaskedTextBox.Text) = False Then
                ' Address 9 Tone2 has 17 partner tests behind it, sixteen from the blocks of
                ' addresses 1 to 8 and the own-pair test in the address 9 Tone1 block. The 7 here
                ' make 24.
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone2MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 9 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone2MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 9 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone2MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 9 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone2MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 9 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone2MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 9 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address9Tone2MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.Red
                ' After this block, 279 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 10, frequency 1 check
        If Ch5Address10Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address10Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address10Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text) = False Then
                ' Address 10 Tone1 makes its own-pair test plus one test each against 11 to 15, so
                ' 1 + 5 = 6. No address from 1 to 10 lies above it.
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                ' Address 10 Tone1 arrives with 18 partner tests, one from each block of addresses
                ' 1 to 9, and adds the 6 here, 24 in all. A blank or zero address 10 Tone1 loses
                ' only these 6.
                General5ToneFrequencySeparationError = True
            End If
            'Address 10 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address10Tone1MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 10 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address10Tone1MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 10 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address10Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 10 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address10Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 10 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address10Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address10Tone1MaskedTextBox.BackColor = Color.Red
                ' After this block, 285 second-pass tests have run if no guard skipped a block.
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
        End If
        ' Address 10 Tone2 makes 5 tests, all against single-tone addresses.
        If Ch5Address10Tone2MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address10Tone2MaskedTextBox.Text) Then

            'Address 10 to address 11
            If ToneFrequencySeparationCheckOK(Ch5Address10Tone2MaskedTextBox.Text, Ch5Address11Tone1MaskedTextBox.Text) = False Then
                ' Address 10 Tone2 has 19 partner tests behind it, eighteen from the blocks of
                ' addresses 1 to 9 and the own-pair test in the address 10 Tone1 block. The 5 here
                ' make 24.
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 10 to address 12
            If ToneFrequencySeparationCheckOK(Ch5Address10Tone2MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 10 to address 13
            If ToneFrequencySeparationCheckOK(Ch5Address10Tone2MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 10 to address 14
            If ToneFrequencySeparationCheckOK(Ch5Address10Tone2MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 10 to address 15
            If ToneFrequencySeparationCheckOK(Ch5Address10Tone2MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.Red
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                ' After this block, 290 second-pass tests have run if no guard skipped a block,
                ' and every pair that includes a two-tone box has been tested.
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 11, frequency 1 check
        If Ch5Address11Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address11Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address11Tone1MaskedTextBox.Text, Ch5Address12Tone1MaskedTextBox.Text) = False Then
                ' Address 11 has no Tone2, so there is no test between its own tones. It is
                ' compared forward only, against 12 to 15, which makes 4 tests. Its pairs with
                ' addresses 1 to 10 were already tested from their blocks. The "Not equal check"
                ' label above is the test against address 12.
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 11 Tone1 arrives with 20 partner tests and adds these 4, 24 in all.
                General5ToneFrequencySeparationError = True
            End If
            'Address 11 to address 13
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address11Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                ' The tests among addresses 11 to 15 call ToneFrequencyNotEqualSeparationCheckOK,
                ' the helper used for an address's own pair, not ToneFrequencySeparationCheckOK,
                ' which judges every pair with an address from 1 to 10 on one side. A change to
                ' ToneFrequencyNotEqualSeparationCheckOK therefore affects these 10 tests as well
                ' as the 10 own-pair tests.
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 11 to address 14
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address11Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 11 to address 15
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address11Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address11Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                ' After the address 11 block, 294 second-pass tests have run if no guard skipped a
                ' block.
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 12, frequency 1 check
        If Ch5Address12Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address12Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address12Tone1MaskedTextBox.Text, Ch5Address13Tone1MaskedTextBox.Text) = False Then
                ' Address 12 is tested against 13 to 15, 3 tests.
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 12 Tone1 is a partner in 21 tests and the left box in these 3, 24 in
                ' all.
                General5ToneFrequencySeparationError = True
            End If
            'Address 12 to address 14
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address12Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                General5ToneFrequencySeparationError = True
            End If
            'Address 12 to address 15
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address12Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address12Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                ' After this block, 297 second-pass tests have run if no guard skipped a block.
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 13, frequency 1 check
        If Ch5Address13Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address13Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address13Tone1MaskedTextBox.Text, Ch5Address14Tone1MaskedTextBox.Text) = False Then
                ' Address 13 is tested against 14 and 15, 2 tests.
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                ' Address 13 Tone1 is a partner in 22 tests and the left box in these 2, 24 in
                ' all.
                General5ToneFrequencySeparationError = True
            End If
            'Address 13 to address 15
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address13Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                Ch5Address13Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                ' After this block, 299 second-pass tests have run if no guard skipped a block.
                General5ToneFrequencySeparationError = True
            End If
        End If
        'Channel 5, Address 14, frequency 1 check
        If Ch5Address14Tone1MaskedTextBox.Text <> "    ." AndAlso CSng(Ch5Address14Tone1MaskedTextBox.Text) Then
            'Not equal check
            If ToneFrequencyNotEqualSeparationCheckOK(Ch5Address14Tone1MaskedTextBox.Text, Ch5Address15Tone1MaskedTextBox.Text) = False Then
                ' Address 14 against 15 is the last test of the method. Address 15 needs no block
                ' of its own, since every pair that includes it was already tested from the lower
                ' address.
                Ch5Address14Tone1MaskedTextBox.BackColor = Color.Red
                Ch5Address15Tone1MaskedTextBox.BackColor = Color.Red
                ' If every guard passed, this is the 300th second-pass test. A blank or zero
                ' address 14 skips only this one test, against the 24 skipped by a blank address 1
                ' Tone1, because the blocks shrink down the list.
                General5ToneFrequencySeparationError = True
            End If
        End If

        Catch ex As System.InvalidCastException
            ' A tone box left holding text that does not read as a number stops the checks here.
            ' It counts as the page's exception error, whichever tone box called this.
            General5ToneFrequencyExceptionError = True
        End Try
    End Sub

End Class
