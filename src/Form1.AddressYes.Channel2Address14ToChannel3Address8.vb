Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' THE HANDLES CLAUSE TIES THIS TO CH2ADDRESS14YES ONLY; THE METHOD NAME AND ITS CASE PLAY NO
    ''' PART IN THE BINDING. THE ADDRESS BOX AND CH2YES MUST BOTH BE TICKED TO UNLOCK. IF EITHER IS
    ''' CLEAR, THE ELSE BRANCH LOCKS EVERYTHING. CH2YES IS READ HERE BUT IS NOT IN THIS HANDLES
    ''' CLAUSE. CH2 ADDRESSES HAVE ONLY A TONE1 BOX.
    ''' </summary>
    Private Sub Ch2address14Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch2Address14Yes.CheckedChanged

        'IF THE CH2 ADDRESS 14 "YES" BUTTON IS CHECKED THEN CELL IS ENABLED OTHERWISE CELL IS NOT USED AND CAN'T BE ENABLED

        If Ch2Address14Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address14Tone1MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch2Address14Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            ' READONLY RATHER THAN ENABLED KEEPS THE TONE TEXT VISIBLE WHILE LOCKED. NEITHER
            ' BRANCH CLEARS THE TEXT, SO A VALUE TYPED EARLIER SURVIVES AN UNTICK AND A RETICK.
            Ch2Address14Tone1MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            ' IN WINDOWS FORMS, CAUSESVALIDATION ON A CONTROL DECIDES WHETHER MOVING FOCUS INTO IT
            ' RAISES VALIDATING ON THE CONTROL BEING LEFT. THE ELSE BRANCH SETS IT BACK TO FALSE,
            ' SO THE TWO BRANCHES MUST KEEP OPPOSITE VALUES.
            Ch2Address14Tone1MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE

            ' SELECTEDITEM IS AN OBJECT, SO WITH OPTION STRICT OFF THIS IS A LATE-BOUND STRING
            ' COMPARE. WITH NOTHING SELECTED, NOTHING COMPARES AS AN EMPTY STRING, SO THE TEST IS
            ' FALSE AND THE SPECIAL TEXT BOX STAYS SHUT. THE DEFAULT BINARY COMPARE IS EXACT, SO
            ' THE ITEM MUST READ "Special Text" LETTER FOR LETTER AND CASE FOR CASE.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                'IF THE "SPECIAL TEXT" OPTION WAS SELECTED FROM THE 2-TONE ADDRESS OR SPECIAL TEXT COMBO BOX, ADDRESS 14 SPECIAL TEXT TEXT BOX IS ENABLED.
                Ch2Address14TextBox.BackColor = Color.White 'ENABLED COLOR
                Ch2Address14TextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
                ' WHEN THE COMBO TEST ABOVE IS FALSE, THIS BRANCH DOES NOT TOUCH THE SPECIAL TEXT
                ' BOX AT ALL. IT KEEPS WHATEVER LOOK AND LOCK IT ALREADY HAD. ONLY THE ELSE BRANCH
                ' LOCKS IT.
                Ch2Address14TextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            End If

            ' THE YES, OFF DUTY AND PRIORITY BOXES SHARE ONE COLOUR PAIR: LIGHTGRAY IN USE, GRAY
            ' NOT IN USE. THE TEXT FIELDS AND CADENCE USE WHITE AND LIGHTGRAY INSTEAD. EVERY
            ' ADDRESS HANDLER USES THE SAME PAIRS, SO CHANGE THEM IN ALL OF THEM TOGETHER.
            Ch2Address14Yes.BackColor = Color.LightGray
            Ch2Address14OffDuty.BackColor = Color.LightGray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch2Address14OffDuty.AutoCheck = True
            Ch2Address14Priority.BackColor = Color.LightGray
            Ch2Address14Priority.AutoCheck = True
            Ch2Address14Cadence.BackColor = Color.White 'ENABLED COLOR
            ' CADENCE IS THE ONLY CONTROL HERE LOCKED THROUGH ENABLED. WHEN OFF, IT TAKES NO FOCUS
            ' OR INPUT, UNLIKE THE READONLY BOXES AND THE AUTOCHECK BOXES.
            Ch2Address14Cadence.Enabled = True

        Else

            ' EACH SETTING OPENED IN THE FIRST BRANCH HAS ITS MATCHING CLOSE HERE. A FIELD ADDED
            ' TO AN ADDRESS MUST BE SET IN BOTH BRANCHES, OR IT STAYS OPEN AFTER THE ADDRESS IS
            ' UNTICKED.
            Ch2Address14Tone1MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            ' A READONLY TEXT BOX STILL SHOWS THE I-BEAM BY DEFAULT. THE CURSOR IS THEREFORE SET
            ' BY HAND IN BOTH BRANCHES SO THE POINTER MATCHES THE LOCK.
            Ch2Address14Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch2Address14Tone1MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE 
            Ch2Address14Tone1MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED

            ' THE SPECIAL TEXT BOX IS LOCKED HERE WHATEVER THE COMBO BOX SHOWS. ITS TEXT IS NOT
            ' CLEARED.
            Ch2Address14TextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch2Address14TextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch2Address14TextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE 

            ' THIS HANDLER ONLY RECOLOURS THE YES BOX AND NEVER CHANGES ITS AUTOCHECK. TICKING IT
            ' AGAIN REOPENS THE ADDRESS.
            Ch2Address14Yes.BackColor = Color.Gray
            Ch2Address14OffDuty.BackColor = Color.Gray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            ' AUTOCHECK FALSE STOPS A CLICK FROM TOGGLING THE BOX, BUT ITS CHECKED STATE IS LEFT
            ' AS IT WAS. AN OFF DUTY OR PRIORITY TICKED BEFORE THE ADDRESS WAS SWITCHED OFF STAYS
            ' TICKED. THE BOX STAYS ENABLED AND CAN STILL TAKE FOCUS.
            Ch2Address14OffDuty.AutoCheck = False
            Ch2Address14Priority.BackColor = Color.Gray
            Ch2Address14Priority.AutoCheck = False
            Ch2Address14Cadence.BackColor = Color.LightGray 'DISABLED COLOR
            Ch2Address14Cadence.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' SAME RULES AS CH2 ADDRESS 14, APPLIED TO ADDRESS 15 AND GATED ON CH2YES. ONLY A TONE1 BOX IS
    ''' DRIVEN.
    ''' </summary>
    Private Sub Ch2address15Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch2Address15Yes.CheckedChanged

        'IF THE CH2 ADDRESS 15 "YES" BUTTON IS CHECKED THEN CELL IS ENABLED OTHERWISE CELL IS NOT USED AND CAN'T BE ENABLED

        If Ch2Address15Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address15Tone1MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch2Address15Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch2Address15Tone1MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch2Address15Tone1MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE

            ' SAME EXACT, NOTHING-SAFE TEST AS ADDRESS 14. IF FALSE, THE ADDRESS 15 SPECIAL TEXT
            ' BOX IS LEFT AS IT WAS.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                'IF THE "SPECIAL TEXT" OPTION WAS SELECTED FROM THE 2-TONE ADDRESS OR SPECIAL TEXT COMBO BOX, ADDRESS 15 SPECIAL TEXT TEXT BOX IS ENABLED.
                Ch2Address15TextBox.BackColor = Color.White 'ENABLED COLOR
                Ch2Address15TextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
                Ch2Address15TextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            End If

            Ch2Address15Yes.BackColor = Color.LightGray
            Ch2Address15OffDuty.BackColor = Color.LightGray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch2Address15OffDuty.AutoCheck = True
            Ch2Address15Priority.BackColor = Color.LightGray
            Ch2Address15Priority.AutoCheck = True
            Ch2Address15Cadence.BackColor = Color.White 'ENABLED COLOR
            Ch2Address15Cadence.Enabled = True

        Else

            Ch2Address15Tone1MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch2Address15Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch2Address15Tone1MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE 
            Ch2Address15Tone1MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED

            Ch2Address15TextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch2Address15TextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch2Address15TextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE 

            Ch2Address15Yes.BackColor = Color.Gray
            Ch2Address15OffDuty.BackColor = Color.Gray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            ' OFF DUTY KEEPS ITS CHECKED STATE WHILE LOCKED. ONLY CLICKING IS STOPPED.
            Ch2Address15OffDuty.AutoCheck = False
            Ch2Address15Priority.BackColor = Color.Gray
            Ch2Address15Priority.AutoCheck = False
            Ch2Address15Cadence.BackColor = Color.LightGray 'DISABLED COLOR
            Ch2Address15Cadence.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' FIRST CH3 HANDLER. THE RULES MATCH THE CH2 ONES, GATED ON CH3YES INSTEAD OF CH2YES. CH3
    ''' ADDRESSES HAVE A TONE2 BOX, AND EVERY SETTING MADE TO TONE1 IS MADE TO TONE2 IN THE SAME
    ''' BRANCH.
    ''' </summary>
    Private Sub ch3Address1Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address1Yes.CheckedChanged

        'IF THE CH3 ADDRESS 1 "YES" BUTTON IS CHECKED THEN CELL IS ENABLED OTHERWISE CELL IS NOT USED AND CAN'T BE ENABLED

        If Ch3Address1Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.White 'ENABLED COLOR
            ' TONE2 GOES STEP FOR STEP WITH TONE1. A SETTING ADDED TO ONE TONE BOX BELONGS ON THE
            ' OTHER TOO, IN BOTH BRANCHES.
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.White
            Ch3Address1Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address1Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address1Tone1MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address1Tone2MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE
            Ch3Address1Tone1MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE
            Ch3Address1Tone2MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE

            ' EXACT, NOTHING-SAFE MATCH ON THE SHARED COMBO BOX. IF FALSE, THE ADDRESS 1 SPECIAL
            ' TEXT BOX IS NOT TOUCHED IN THIS BRANCH.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                'IF THE "SPECIAL TEXT" OPTION WAS SELECTED FROM THE 2-TONE ADDRESS OR SPECIAL TEXT COMBO BOX, ADDRESS 1 SPECIAL TEXT TEXT BOX IS ENABLED.
                Ch3Address1TextBox.BackColor = Color.White 'ENABLED COLOR
                Ch3Address1TextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
                Ch3Address1TextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            End If

            Ch3Address1Yes.BackColor = Color.LightGray
            Ch3Address1OffDuty.BackColor = Color.LightGray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address1OffDuty.AutoCheck = True
            Ch3Address1Priority.BackColor = Color.LightGray
            Ch3Address1Priority.AutoCheck = True
            Ch3Address1Cadence.BackColor = Color.White 'ENABLED COLOR
            Ch3Address1Cadence.Enabled = True

        Else

            Ch3Address1Tone1MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            ' BOTH TONE BOXES ARE LOCKED TOGETHER. THEIR TEXT IS KEPT.
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address1Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address1Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address1Tone1MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address1Tone2MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address1Tone1MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED
            Ch3Address1Tone2MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED

            Ch3Address1TextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address1TextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address1TextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE 

            Ch3Address1Yes.BackColor = Color.Gray
            Ch3Address1OffDuty.BackColor = Color.Gray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            ' CLICKS NO LONGER TOGGLE OFF DUTY, BUT ITS CURRENT TICK STAYS.
            Ch3Address1OffDuty.AutoCheck = False
            Ch3Address1Priority.BackColor = Color.Gray
            Ch3Address1Priority.AutoCheck = False
            Ch3Address1Cadence.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address1Cadence.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' CH3 ADDRESS 2. SAME RULES AS CH3 ADDRESS 1, GATED ON CH3YES, WITH BOTH TONE BOXES.
    ''' </summary>
    Private Sub ch3address2Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address2Yes.CheckedChanged

        'IF THE CH3 ADDRESS 2 "YES" BUTTON IS CHECKED THEN CELL IS ENABLED OTHERWISE CELL IS NOT USED AND CAN'T BE ENABLED

        If Ch3Address2Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address2Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address2Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address2Tone1MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address2Tone2MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address2Tone1MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE
            Ch3Address2Tone2MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE

            ' IF THIS IS FALSE, THE ADDRESS 2 SPECIAL TEXT BOX KEEPS ITS EARLIER STATE.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                'IF THE "SPECIAL TEXT" OPTION WAS SELECTED FROM THE 2-TONE ADDRESS OR SPECIAL TEXT COMBO BOX, ADDRESS 2 SPECIAL TEXT TEXT BOX IS ENABLED.
                Ch3Address2TextBox.BackColor = Color.White 'ENABLED COLOR
                Ch3Address2TextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
                Ch3Address2TextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            End If

            Ch3Address2Yes.BackColor = Color.LightGray
            Ch3Address2OffDuty.BackColor = Color.LightGray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address2OffDuty.AutoCheck = True
            Ch3Address2Priority.BackColor = Color.LightGray
            Ch3Address2Priority.AutoCheck = True
            Ch3Address2Cadence.BackColor = Color.White 'ENABLED COLOR
            Ch3Address2Cadence.Enabled = True
        Else

            Ch3Address2Tone1MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address2Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address2Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address2Tone1MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address2Tone2MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address2Tone1MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED
            Ch3Address2Tone2MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED

            Ch3Address2TextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address2TextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address2TextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE 

            Ch3Address2Yes.BackColor = Color.Gray
            Ch3Address2OffDuty.BackColor = Color.Gray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address2OffDuty.AutoCheck = False
            Ch3Address2Priority.BackColor = Color.Gray
            Ch3Address2Priority.AutoCheck = False
            Ch3Address2Cadence.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address2Cadence.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' CH3 ADDRESS 3. SAME RULES AS CH3 ADDRESS 1, GATED ON CH3YES, WITH BOTH TONE BOXES.
    ''' </summary>
    Private Sub ch3address3Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address3Yes.CheckedChanged

        'IF THE CH3 ADDRESS 3 "YES" BUTTON IS CHECKED THEN CELL IS ENABLED OTHERWISE CELL IS NOT USED AND CAN'T BE ENABLED

        If Ch3Address3Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address3Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address3Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address3Tone1MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address3Tone2MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address3Tone1MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE
            Ch3Address3Tone2MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE

            ' IF THIS IS FALSE, THE ADDRESS 3 SPECIAL TEXT BOX KEEPS ITS EARLIER STATE.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                'IF THE "SPECIAL TEXT" OPTION WAS SELECTED FROM THE 2-TONE ADDRESS OR SPECIAL TEXT COMBO BOX, ADDRESS 3 SPECIAL TEXT TEXT BOX IS ENABLED.
                Ch3Address3TextBox.BackColor = Color.White 'ENABLED COLOR
                Ch3Address3TextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
                Ch3Address3TextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            End If

            Ch3Address3Yes.BackColor = Color.LightGray
            Ch3Address3OffDuty.BackColor = Color.LightGray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address3OffDuty.AutoCheck = True
            Ch3Address3Priority.BackColor = Color.LightGray
            Ch3Address3Priority.AutoCheck = True
            Ch3Address3Cadence.BackColor = Color.White 'ENABLED COLOR
            Ch3Address3Cadence.Enabled = True
        Else

            Ch3Address3Tone1MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address3Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address3Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address3Tone1MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address3Tone2MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address3Tone1MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED
            Ch3Address3Tone2MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED

            Ch3Address3TextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address3TextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address3TextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE 

            Ch3Address3Yes.BackColor = Color.Gray
            Ch3Address3OffDuty.BackColor = Color.Gray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address3OffDuty.AutoCheck = False
            Ch3Address3Priority.BackColor = Color.Gray
            Ch3Address3Priority.AutoCheck = False
            Ch3Address3Cadence.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address3Cadence.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' CH3 ADDRESS 4. SAME RULES AS CH3 ADDRESS 1, GATED ON CH3YES, WITH BOTH TONE BOXES.
    ''' </summary>
    Private Sub ch3address4Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address4Yes.CheckedChanged

        'IF THE CH3 ADDRESS 4 "YES" BUTTON IS CHECKED THEN CELL IS ENABLED OTHERWISE CELL IS NOT USED AND CAN'T BE ENABLED

        If Ch3Address4Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address4Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address4Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address4Tone1MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address4Tone2MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address4Tone1MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE
            Ch3Address4Tone2MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE

            ' IF THIS IS FALSE, THE ADDRESS 4 SPECIAL TEXT BOX KEEPS ITS EARLIER STATE.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                'IF THE "SPECIAL TEXT" OPTION WAS SELECTED FROM THE 2-TONE ADDRESS OR SPECIAL TEXT COMBO BOX, ADDRESS 4 SPECIAL TEXT TEXT BOX IS ENABLED.
                Ch3Address4TextBox.BackColor = Color.White 'ENABLED COLOR
                Ch3Address4TextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
                Ch3Address4TextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            End If

            Ch3Address4Yes.BackColor = Color.LightGray
            Ch3Address4OffDuty.BackColor = Color.LightGray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address4OffDuty.AutoCheck = True
            Ch3Address4Priority.BackColor = Color.LightGray
            Ch3Address4Priority.AutoCheck = True
            Ch3Address4Cadence.BackColor = Color.White 'ENABLED COLOR
            Ch3Address4Cadence.Enabled = True
        Else

            Ch3Address4Tone1MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address4Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address4Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address4Tone1MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address4Tone2MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address4Tone1MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED
            Ch3Address4Tone2MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED

            Ch3Address4TextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address4TextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address4TextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE 

            Ch3Address4Yes.BackColor = Color.Gray
            Ch3Address4OffDuty.BackColor = Color.Gray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address4OffDuty.AutoCheck = False
            Ch3Address4Priority.BackColor = Color.Gray
            Ch3Address4Priority.AutoCheck = False
            Ch3Address4Cadence.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address4Cadence.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' CH3 ADDRESS 5. SAME RULES AS CH3 ADDRESS 1, GATED ON CH3YES, WITH BOTH TONE BOXES.
    ''' </summary>
    Private Sub ch3address5Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address5Yes.CheckedChanged

        'IF THE CH3 ADDRESS 5 "YES" BUTTON IS CHECKED THEN CELL IS ENABLED OTHERWISE CELL IS NOT USED AND CAN'T BE ENABLED

        If Ch3Address5Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address5Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address5Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address5Tone1MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address5Tone2MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address5Tone1MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE
            Ch3Address5Tone2MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE

            ' IF THIS IS FALSE, THE ADDRESS 5 SPECIAL TEXT BOX KEEPS ITS EARLIER STATE.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                'IF THE "SPECIAL TEXT" OPTION WAS SELECTED FROM THE 2-TONE ADDRESS OR SPECIAL TEXT COMBO BOX, ADDRESS 5 SPECIAL TEXT TEXT BOX IS ENABLED.
                Ch3Address5TextBox.BackColor = Color.White 'ENABLED COLOR
                Ch3Address5TextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
                Ch3Address5TextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            End If

            Ch3Address5Yes.BackColor = Color.LightGray
            Ch3Address5OffDuty.BackColor = Color.LightGray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address5OffDuty.AutoCheck = True
            Ch3Address5Priority.BackColor = Color.LightGray
            Ch3Address5Priority.AutoCheck = True
            Ch3Address5Cadence.BackColor = Color.White 'ENABLED COLOR
            Ch3Address5Cadence.Enabled = True
        Else

            Ch3Address5Tone1MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address5Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address5Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address5Tone1MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address5Tone2MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address5Tone1MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED
            Ch3Address5Tone2MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED

            Ch3Address5TextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address5TextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address5TextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE 

            Ch3Address5Yes.BackColor = Color.Gray
            Ch3Address5OffDuty.BackColor = Color.Gray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address5OffDuty.AutoCheck = False
            Ch3Address5Priority.BackColor = Color.Gray
            Ch3Address5Priority.AutoCheck = False
            Ch3Address5Cadence.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address5Cadence.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' CH3 ADDRESS 6. SAME RULES AS CH3 ADDRESS 1, GATED ON CH3YES, WITH BOTH TONE BOXES.
    ''' </summary>
    Private Sub ch3address6Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address6Yes.CheckedChanged

        'IF THE CH3 ADDRESS 6 "YES" BUTTON IS CHECKED THEN CELL IS ENABLED OTHERWISE CELL IS NOT USED AND CAN'T BE ENABLED

        If Ch3Address6Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address6Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address6Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address6Tone1MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address6Tone2MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address6Tone1MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE
            Ch3Address6Tone2MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE

            ' IF THIS IS FALSE, THE ADDRESS 6 SPECIAL TEXT BOX KEEPS ITS EARLIER STATE.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                'IF THE "SPECIAL TEXT" OPTION WAS SELECTED FROM THE 2-TONE ADDRESS OR SPECIAL TEXT COMBO BOX, ADDRESS 6 SPECIAL TEXT TEXT BOX IS ENABLED.
                Ch3Address6TextBox.BackColor = Color.White 'ENABLED COLOR
                Ch3Address6TextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
                Ch3Address6TextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            End If

            Ch3Address6Yes.BackColor = Color.LightGray
            Ch3Address6OffDuty.BackColor = Color.LightGray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address6OffDuty.AutoCheck = True
            Ch3Address6Priority.BackColor = Color.LightGray
            Ch3Address6Priority.AutoCheck = True
            Ch3Address6Cadence.BackColor = Color.White 'ENABLED COLOR
            Ch3Address6Cadence.Enabled = True
        Else

            Ch3Address6Tone1MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address6Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address6Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address6Tone1MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address6Tone2MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address6Tone1MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED
            Ch3Address6Tone2MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED

            Ch3Address6TextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address6TextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address6TextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE 

            Ch3Address6Yes.BackColor = Color.Gray
            Ch3Address6OffDuty.BackColor = Color.Gray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address6OffDuty.AutoCheck = False
            Ch3Address6Priority.BackColor = Color.Gray
            Ch3Address6Priority.AutoCheck = False
            Ch3Address6Cadence.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address6Cadence.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' CH3 ADDRESS 7. SAME RULES AS CH3 ADDRESS 1, GATED ON CH3YES, WITH BOTH TONE BOXES.
    ''' </summary>
    Private Sub ch3address7Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address7Yes.CheckedChanged

        'IF THE CH3 ADDRESS 7 "YES" BUTTON IS CHECKED THEN CELL IS ENABLED OTHERWISE CELL IS NOT USED AND CAN'T BE ENABLED

        If Ch3Address7Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.White 'ENABLED COLOR
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.White 'ENABLED COLOR
            Ch3Address7Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address7Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address7Tone1MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address7Tone2MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address7Tone1MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE
            Ch3Address7Tone2MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE

            ' IF THIS IS FALSE, THE ADDRESS 7 SPECIAL TEXT BOX KEEPS ITS EARLIER STATE.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                'IF THE "SPECIAL TEXT" OPTION WAS SELECTED FROM THE 2-TONE ADDRESS OR SPECIAL TEXT COMBO BOX, ADDRESS 7 SPECIAL TEXT TEXT BOX IS ENABLED.
                Ch3Address7TextBox.BackColor = Color.White 'ENABLED COLOR
                Ch3Address7TextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
                Ch3Address7TextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            End If

            Ch3Address7Yes.BackColor = Color.LightGray
            Ch3Address7OffDuty.BackColor = Color.LightGray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address7OffDuty.AutoCheck = True
            Ch3Address7Priority.BackColor = Color.LightGray
            Ch3Address7Priority.AutoCheck = True
            Ch3Address7Cadence.BackColor = Color.White 'ENABLED COLOR
            Ch3Address7Cadence.Enabled = True
        Else

            Ch3Address7Tone1MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address7Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address7Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address7Tone1MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address7Tone2MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address7Tone1MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED
            Ch3Address7Tone2MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED

            Ch3Address7TextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address7TextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address7TextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE 

            Ch3Address7Yes.BackColor = Color.Gray
            Ch3Address7OffDuty.BackColor = Color.Gray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address7OffDuty.AutoCheck = False
            Ch3Address7Priority.BackColor = Color.Gray
            Ch3Address7Priority.AutoCheck = False
            Ch3Address7Cadence.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address7Cadence.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' CH3 ADDRESS 8. SAME RULES AS CH3 ADDRESS 1, GATED ON CH3YES, WITH BOTH TONE BOXES.
    ''' </summary>
    Private Sub ch3address8Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address8Yes.CheckedChanged

        'IF THE CH3 ADDRESS 8 "YES" BUTTON IS CHECKED THEN CELL IS ENABLED OTHERWISE CELL IS NOT USED AND CAN'T BE ENABLED

        If Ch3Address8Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.White 'ENABLED COLOR 
            Ch3Address8Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address8Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
            Ch3Address8Tone1MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address8Tone2MaskedTextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            Ch3Address8Tone1MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE
            Ch3Address8Tone2MaskedTextBox.CausesValidation = True 'WHEN TRUE AND A CHARACTER IS ENTERED CAUSES THE ERROR PROVIDER TO REPORT A MESSAGE

            ' IF THIS IS FALSE, THE ADDRESS 8 SPECIAL TEXT BOX KEEPS ITS EARLIER STATE.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                'IF THE "SPECIAL TEXT" OPTION WAS SELECTED FROM THE 2-TONE ADDRESS OR SPECIAL TEXT COMBO BOX, ADDRESS 8 SPECIAL TEXT TEXT BOX IS ENABLED.
                Ch3Address8TextBox.BackColor = Color.White 'ENABLED COLOR
                Ch3Address8TextBox.Cursor = System.Windows.Forms.Cursors.IBeam 'ENABLES CURSOR TO CHANGE TO A "I" SHAPE CURSOR WHEN OVER THE MASKED TEXT BOX 
                Ch3Address8TextBox.ReadOnly = False 'MAKES THE CELL EDITABLE 
            End If

            Ch3Address8Yes.BackColor = Color.LightGray
            Ch3Address8OffDuty.BackColor = Color.LightGray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address8OffDuty.AutoCheck = True
            Ch3Address8Priority.BackColor = Color.LightGray
            Ch3Address8Priority.AutoCheck = True
            Ch3Address8Cadence.BackColor = Color.White 'ENABLED COLOR
            Ch3Address8Cadence.Enabled = True
        Else

            Ch3Address8Tone1MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address8Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address8Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address8Tone1MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address8Tone2MaskedTextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE
            Ch3Address8Tone1MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED
            Ch3Address8Tone2MaskedTextBox.CausesValidation = False 'WHEN A CHARACTER IS ENTERED, A MESSAGE IS NOT REPORTED

            Ch3Address8TextBox.BackColor = Color.LightGray 'DISABLED COLOR
            Ch3Address8TextBox.Cursor = System.Windows.Forms.Cursors.Default 'DEFAULTS THE CURSOR TO NOT CHANGE WHEN OVER MASKED TXT BOX
            Ch3Address8TextBox.ReadOnly = True 'MAKES THE CELL NOT EDITABLE

            Ch3Address8Yes.BackColor = Color.Gray
            Ch3Address8OffDuty.BackColor = Color.Gray 'OFF DUTY ADDRESS AND PRIORITY ADDRESS CHECKED BACK COLOR.
            Ch3Address8OffDuty.AutoCheck = False
            Ch3Address8Priority.BackColor = Color.Gray
            Ch3Address8Priority.AutoCheck = False
            Ch3Address8Cadence.BackColor = Color.LightGray 'DISABLED COLOR
            ' CADENCE GOES THROUGH ENABLED, SO IT IS FULLY INERT HERE, UNLIKE THE READONLY TONE
            ' BOXES ABOVE.
            Ch3Address8Cadence.Enabled = False
        End If

    End Sub

End Class
