' Prices a unit being designed on this form and shows the total in the status strip. A File → New
' menu item picks a unit type; CreateNewUnit then clears every combo box and check box, resets the
' total to zero and enables only the control groups that type uses. After that, each committed
' combo selection or check box change recalculates the cost. Command units get a fixed cost from
' the command type plus grav and extra-attack bonuses. Every other layout sums movement, two
' attack slots, assault, hits and save, attributes and tech upgrades, then rounds the total to a
' multiple of five. The calculators read control state directly, so the enabled groups and current
' selections are the only state they share.
Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

  '****************************************************
  'COMBO BOXES
  '****************************************************
  Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Until a unit type is chosen, the status strip carries a hint and no points figure is shown.
    ShowStatus("Select File --> New to calculate the cost of a new unit.")
    ' EnableControls(False) first runs EnableCommandControls(False), which turns the non-command
    ' groups on, and then switches all six groups off, so every group ends disabled.
    EnableControls(False)
  End Sub

  Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
    Me.Close()
  End Sub

  Private Sub cboCommandType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCommandType.SelectionChangeCommitted
    If cboCommandType.SelectedIndex <= 0 Then
      ' The blank entry still belongs to a command unit, so the command controls stay enabled.
      EnableCommandControls(True)
    Else
      EnableCommandControls(True)
    End If
    ' Recalculates with the command formula, which gives a base of 0 and no grav bonus for an
    ' index of 0 or below.
    CalculateCommandUnitPoints()
  End Sub

  Private Sub chkCommandGrav_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCommandGrav.CheckedChanged
    ' The grav bonus counts only when a command type above index 0 is chosen, so toggling it on a
    ' blank selection leaves the total unchanged.
    CalculateCommandUnitPoints()
  End Sub

  Private Sub ComboBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMovementType.SelectionChangeCommitted, _
                                                                        cboMoveValue.SelectionChangeCommitted, _
                                                                        cboAssaultValue.SelectionChangeCommitted, _
                                                                        cboSaveValue.SelectionChangeCommitted, _
                                                                        cboHitsValue.SelectionChangeCommitted, _
                                                                        cboCarryingCapacity.SelectionChangeCommitted, cboAttackType.SelectionChangeCommitted, cboRange.SelectionChangeCommitted, cboAttackType2.SelectionChangeCommitted, cboRange2.SelectionChangeCommitted, cboAttacks2.SelectionChangeCommitted, cboShieldDome.SelectionChangeCommitted, cboTechLevel.SelectionChangeCommitted

    ' cboAttacks is not handled here because its change must go to either the command or the
    ' general calculator.
    CalculateUnitPoints()
  End Sub

  Private Sub cboAttacks_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAttacks.SelectionChangeCommitted
    ' grpCommand is enabled only in the command layout: CreateNewUnit leaves it off for every
    ' other type, and the Case Else branch switches it off again after EnableControls(True).
    If grpCommand.Enabled Then
      CalculateCommandUnitPoints()
    Else
      CalculateUnitPoints()
    End If
  End Sub

  Private Sub Checkbox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAA2.CheckedChanged, chkAntiGrav2.CheckedChanged, chkAreaFire2.CheckedChanged, chkAutoLinked2.CheckedChanged, chkCryonic2.CheckedChanged, chkHalfRange2.CheckedChanged, chkHighImpact2.CheckedChanged, chkHVPenetrator2.CheckedChanged, chkIndirectFire2.CheckedChanged, chkPlasma2.CheckedChanged, chkPulse2.CheckedChanged, chkCryonic.CheckedChanged, chkHalfRange.CheckedChanged, chkHighImpact.CheckedChanged, chkHVPenetrator.CheckedChanged, chkPlasma.CheckedChanged, chkIndirectFire.CheckedChanged, chkAreaFire.CheckedChanged, chkStabilised.CheckedChanged, chkPulse.CheckedChanged, chkAutoLinked.CheckedChanged, chkAA.CheckedChanged, chkAntiGrav.CheckedChanged, chkAdaptiveCamo.CheckedChanged, chkTargetDesignator.CheckedChanged, chkTeleportation.CheckedChanged, chkStealth.CheckedChanged, chkPowerShield.CheckedChanged, chkTunneller.CheckedChanged, chkTough.CheckedChanged, chkSupportTroops.CheckedChanged, chkStubborn.CheckedChanged, chkSplitFire2.CheckedChanged, chkSplitFire.CheckedChanged, chkSlowFiring2.CheckedChanged, chkSlowFiring.CheckedChanged, chkRestricted.CheckedChanged, chkRecce.CheckedChanged, chkMassive.CheckedChanged, chkIndependent.CheckedChanged, chkExpendable.CheckedChanged, chkElite.CheckedChanged, chkDeploy.CheckedChanged, chkConscripts.CheckedChanged, chkAllRoundVision.CheckedChanged, chkStabilised2.CheckedChanged
    ' One shared handler covers all plain check boxes; hard and soft attack boxes have their own
    ' handlers because they must exclude each other.
    CalculateUnitPoints()
  End Sub

  '****************************************************
  'CREATE NEW UNIT
  '****************************************************
  Private Sub CommandUnitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandUnitToolStripMenuItem.Click
    ' Each File → New item passes one UnitType value, and CreateNewUnit does all the resetting and
    ' enabling.
    CreateNewUnit(UnitType.Command)
  End Sub

  Private Sub RecceUnitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecceUnitToolStripMenuItem.Click
    CreateNewUnit(UnitType.Recce)
  End Sub

  Private Sub InfantryUnitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfantryUnitToolStripMenuItem.Click
    CreateNewUnit(UnitType.Infantry)
  End Sub

  Private Sub InfantryUpgradeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfantryUpgradeToolStripMenuItem.Click
    CreateNewUnit(UnitType.InfantryUpgrade)
  End Sub

  Private Sub ArmouredUnitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArmouredUnitToolStripMenuItem.Click
    CreateNewUnit(UnitType.Armoured)
  End Sub

  Private Sub AirDefenceUnitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirDefenceUnitToolStripMenuItem.Click
    CreateNewUnit(UnitType.AirDefence)
  End Sub

  Private Sub ArtilleryUnitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArtilleryUnitToolStripMenuItem.Click
    CreateNewUnit(UnitType.Artillery)
  End Sub

  Private Sub AircraftUnitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AircraftUnitToolStripMenuItem.Click
    CreateNewUnit(UnitType.Aircraft)
  End Sub

  ''' <summary>
  ''' Resets the form for a new unit of the given type and enables only the groups that type can
  ''' use.
  ''' </summary>
  Private Sub CreateNewUnit(ByVal UnitTypeID As UnitType)

    'Select 1st Attack tab
    tabAttacks.SelectedTab = tabAttacks1

    ' Stores the chosen type in a form-level field before any controls are cleared or
    ' recalculated.
    intCurrentUnitTypeID = UnitTypeID

    ShowUnitType(UnitTypeID)

    ' Clearing a checked box raises CheckedChanged and recalculates before every field is
    ' clear, so the points are reset after it. Clearing combo indexes does not raise
    ' SelectionChangeCommitted.
    ClearControls(Me)

    ShowPoints("0")

    ' Starting from everything disabled means each case below only has to switch on the groups its
    ' type needs.
    EnableControls(False)

    ' The move combo is re-enabled as a control of its own because the Artillery case keeps
    ' grpMovement on but turns this combo off again, so artillery chooses a movement type but no
    ' move distance.
    cboMoveValue.Enabled = True

    'Enable correct output
    Select Case UnitTypeID
      Case UnitType.Command
        ' In the command layout only grpAttacks and grpCommand are on, and inside the attacks
        ' group only cboAttacks stays usable for the extra-attack bonus.
        EnableCommandControls(True)
      Case UnitType.Recce
        grpMovement.Enabled = True
        grpAttacks.Enabled = True
        grpAssault.Enabled = True
        grpHitsSave.Enabled = True
        grpUnitAttributes.Enabled = True
      Case UnitType.InfantryUpgrade
        ' An infantry upgrade is priced from its attacks alone, so every other group stays
        ' disabled.
        grpAttacks.Enabled = True
      Case UnitType.AirDefence
        grpMovement.Enabled = True
        grpAttacks.Enabled = True
        grpHitsSave.Enabled = True
        grpAssault.Enabled = True
        grpUnitAttributes.Enabled = True
      Case UnitType.Artillery
        grpAttacks.Enabled = True
        grpHitsSave.Enabled = True
        grpMovement.Enabled = True
        cboMoveValue.Enabled = False
      Case UnitType.Aircraft
        grpAttacks.Enabled = True
        grpHitsSave.Enabled = True
      Case Else
        ' Infantry, Armoured and None reach this branch; EnableControls(True) also turns
        ' grpCommand on, which is why the next line turns it off.
        EnableControls(True)
        grpCommand.Enabled = False
    End Select

    'Set focus to first field
    cboMovementType.Focus()

  End Sub


  '****************************************************
  'RESTRICT CHOICE OF ATTACK METHODS AND CALCULATE POINTS
  '****************************************************
  Private Sub chkHardAttack_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHardAttack.CheckedChanged
    ' Hard and soft attack exclude each other. The points are recalculated first, and then
    ' unchecking the other box raises its own CheckedChanged, which recalculates again. For
    ' example, with soft checked, checking hard prices both reductions briefly, then settles on
    ' hard only.
    CalculateUnitPoints()
    If chkHardAttack.Checked Then chkSoftAttack.Checked = False
  End Sub

  Private Sub chkSoftAttack_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSoftAttack.CheckedChanged
    CalculateUnitPoints()
    If chkSoftAttack.Checked Then chkHardAttack.Checked = False
  End Sub

  Private Sub chkHardAttack2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHardAttack2.CheckedChanged
    CalculateUnitPoints()
    If chkHardAttack2.Checked Then chkSoftAttack2.Checked = False
  End Sub

  Private Sub chkSoftAttack2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSoftAttack2.CheckedChanged
    CalculateUnitPoints()
    If chkSoftAttack2.Checked Then chkHardAttack2.Checked = False
  End Sub

  Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
    Dim frm As New frmAbout
    ' The About form is shown modally and disposed once it closes.
    frm.ShowDialog()
    frm.Dispose()
    frm = Nothing
  End Sub

  ' *** HELPER SUBS ***
  '****************************************************
  Private Sub EnableControls(ByVal Enable As Boolean)
    ' Running the command toggle with False re-enables every individual attack control and the
    ' non-command groups. The group lines below then override those group states with the
    ' requested value.
    EnableCommandControls(False)
    grpAssault.Enabled = Enable
    grpAttacks.Enabled = Enable
    grpCommand.Enabled = Enable
    grpHitsSave.Enabled = Enable
    grpMovement.Enabled = Enable
    grpUnitAttributes.Enabled = Enable
  End Sub

  Private Sub EnableCommandControls(ByVal Enable As Boolean)
    ' In the command layout each group is set to the opposite of the command groups, so the two
    ' kinds of layout never show together.
    grpAssault.Enabled = Not (Enable)
    grpAttacks.Enabled = Enable
    grpCommand.Enabled = Enable
    grpHitsSave.Enabled = Not (Enable)
    grpMovement.Enabled = Not (Enable)
    grpUnitAttributes.Enabled = Not (Enable)

    'Disable Attacks 1 controls
    cboAttackType.Enabled = Not (Enable)
    ' cboAttacks is not toggled here or in the second list, so it stays usable in the command
    ' layout while every other attack control is locked.
    cboRange.Enabled = Not (Enable)
    chkHardAttack.Enabled = Not (Enable)
    chkSoftAttack.Enabled = Not (Enable)
    chkHalfRange.Enabled = Not (Enable)
    chkStabilised.Enabled = Not (Enable)
    chkAA.Enabled = Not (Enable)
    chkAntiGrav.Enabled = Not (Enable)
    chkAutoLinked.Enabled = Not (Enable)
    chkCryonic.Enabled = Not (Enable)
    chkHighImpact.Enabled = Not (Enable)
    chkHVPenetrator.Enabled = Not (Enable)
    chkPlasma.Enabled = Not (Enable)
    chkPulse.Enabled = Not (Enable)
    chkSlowFiring.Enabled = Not (Enable)
    chkSplitFire.Enabled = Not (Enable)
    chkAreaFire.Enabled = Not (Enable)
    chkIndirectFire.Enabled = Not (Enable)

    'Disable Attacks 2 controls
    cboAttacks2.Enabled = Not (Enable)
    cboAttackType2.Enabled = Not (Enable)
    cboRange2.Enabled = Not (Enable)
    chkHardAttack2.Enabled = Not (Enable)
    chkSoftAttack2.Enabled = Not (Enable)
    chkHalfRange2.Enabled = Not (Enable)
    chkStabilised2.Enabled = Not (Enable)
    chkAA2.Enabled = Not (Enable)
    chkAntiGrav2.Enabled = Not (Enable)
    chkAutoLinked2.Enabled = Not (Enable)
    chkCryonic2.Enabled = Not (Enable)
    chkHighImpact2.Enabled = Not (Enable)
    chkHVPenetrator2.Enabled = Not (Enable)
    chkPlasma2.Enabled = Not (Enable)
    chkPulse2.Enabled = Not (Enable)
    chkSlowFiring2.Enabled = Not (Enable)
    chkSplitFire2.Enabled = Not (Enable)
    chkAreaFire2.Enabled = Not (Enable)
    chkIndirectFire2.Enabled = Not (Enable)

    'Reset attack 1 settings
    If Enable = True Then
      ' Clearing the attack type makes CalculateAttacks return 0 for the primary slot, since index
      ' -1 matches no attack type. The range is preset to its fourth entry.
      cboAttackType.SelectedIndex = -1
      cboRange.SelectedIndex = 3
      cboCommandType.Focus()
    End If
  End Sub

  ''' <summary>
  ''' Walks the whole control tree from Container. Each box that was checked raises CheckedChanged
  ''' and triggers a recalculation as it is cleared.
  ''' </summary>
  Private Sub ClearControls(ByVal Container As Control)
    'Clear comboboxes, checkboxes
    For Each ctrl As Control In Container.Controls
      ' An index of -1 leaves SelectedItem as Nothing, which the calculators treat as no choice.
      If TypeOf ctrl Is ComboBox Then CType(ctrl, ComboBox).SelectedIndex = -1
      If TypeOf ctrl Is CheckBox Then CType(ctrl, CheckBox).Checked = False
      ' Recursion reaches controls nested in group boxes and tab pages, not just direct children
      ' of the form.
      If ctrl.Controls.Count > 0 Then ClearControls(ctrl)
    Next
  End Sub

  Private Sub ShowStatus(ByVal Message)
    ' Message is untyped, so any value is passed to Text, and Refresh repaints right away so the
    ' text shows during long work.
    StatusLabel.Text = Message
    Me.Refresh()
  End Sub

  Private Sub ShowPoints(ByVal Message)
    ' The caller passes only the number, and " Points" is appended here.
    StatusLabelPoints.Text = Message & " Points"
    Me.Refresh()
  End Sub

  Private Sub ShowUnitType(ByVal UnitTypeID As UnitType)
    ' Maps each unit type to its status message; None and any unlisted value fall back to the
    ' default title.
    Select Case UnitTypeID
      Case UnitType.Aircraft
        ShowStatus("Create new Aircraft Unit")
      Case UnitType.AirDefence
        ShowStatus("Create new Air Defence Unit")
      Case UnitType.Armoured
        ShowStatus("Create new Armoured Unit")
      Case UnitType.Artillery
        ShowStatus("Create new Artillery Unit")
      Case UnitType.Command
        ShowStatus("Create new Command Unit")
      Case UnitType.Infantry
        ShowStatus("Create new Infantry Unit")
      Case UnitType.InfantryUpgrade
        ShowStatus("Create new Infantry Upgrade")
      Case UnitType.Recce
        ShowStatus("Create new Recce Unit")
      Case Else
        ShowStatus("MILENIA Unit Cost Calculator")
    End Select
  End Sub


  ' *** POINTS CALCULATIONS ***
  '****************************************************
  'CALCULATE COMMAND UNIT POINTS
  '****************************************************
  Private Sub CalculateCommandUnitPoints()
    ' Command cost is a lookup by list position, so reordering cboCommandType's items changes
    ' prices. Index 0 (blank) and -1 fall to Case Else and cost 0.
    Dim Points As Integer = 0

    'Get command unit points
    Select Case cboCommandType.SelectedIndex
      Case 1 'Command Tank
        Points = 150
      Case 2 'Armoured Command Vehicle A
        Points = 120
      Case 3 'Armoured Command Vehicle B
        Points = 90
      Case 4 'Armoured Command Vehicle C
        Points = 120
      Case 5 'Command Car A
        Points = 90
      Case 6 'Command Car B
        Points = 60
      Case 7 'Command Car C
        Points = 30
      Case 8 'Command Jeep A
        Points = 60
      Case 9 'Command Jeep B
        Points = 45
      Case 10 'Command Jeep C
        Points = 30
      Case 11 'Company Head
        Points = 15
      Case Else
        Points = 0
    End Select

    'Add hover bonus
    If cboCommandType.SelectedIndex > 0 AndAlso chkCommandGrav.Checked Then Points += 10

    'Add attacks bonus
    If IsNumeric(cboAttacks.SelectedItem) AndAlso CInt(cboAttacks.SelectedItem) > 2 Then Points += (cboAttacks.SelectedItem - 2) * 10

    ' Worked example: Command Tank (index 1) with grav and 4 attacks gives 150 + 10 + (4 − 2) × 10
    ' = 180. Unlike the general total, this figure is not rounded to five.
    ShowPoints(Points.ToString)
  End Sub


  '****************************************************
  'CALCULATE POINTS COST BY CALLING INDIVIDUAL FUNCTIONS
  '****************************************************
  Private Sub CalculateUnitPoints()
    Dim CostPoints As Double = 0

    ' Attack and tech parts can be fractional, since the quarter reductions and the primitive
    ' halving can leave halves, so the sum is kept as a Double until it is rounded.
    CostPoints = CalculateMovementPoints() + _
               CalculatePrimaryAttacks() + _
               CalculateSecondaryAttacks() + _
               CalculateAssaultPoints() + _
               CalculateHitSavePoints() + _
               CalculateUnitAttributePoints() + _
               CalculateTechUpgradePoints()

    ' Only the displayed total is rounded; the parts are summed unrounded first.
    Me.ShowPoints(Me.RoundToNearestFive(CostPoints).ToString)
  End Sub


  ''' <summary>
  ''' Returns the move distance cost plus a movement-type adjustment. The adjustment applies even
  ''' when no distance is chosen.
  ''' </summary>
  Private Function CalculateMovementPoints() As Integer
    Dim Points As Integer = 0
    Dim MoveValue As Integer = 0
    'Infantry and recce move at 10cm unless upgraded

    'Get value for chosen move
    If cboMoveValue.SelectedIndex > 0 Then
      ' Strips "cm" and converts implicitly to Integer. For example, "25cm" gives 25 and a base
      ' cost of 15, and a 10cm move costs 0.
      MoveValue = cboMoveValue.SelectedItem.ToString.Replace("cm", "")
      'Calculate base points cost 
      Points = MoveValue - 10
    End If

    'Multiplier for movement type
    Select Case cboMovementType.SelectedIndex
      ' The movement-type adjustment is keyed by list position. For example, a 20cm move with type
      ' index 4 costs 10 + 20 = 30, and an immobile unit with no distance costs −10.
      Case 1, 2 'Deployed moving (1)
        Points += 5
      Case 3, 6 'Transported (2) or redeploy (1)
        Points += 10
      Case 4 'Transported/Redeploy
        Points += 20
      Case 5 'Immobile (-1)
        Points -= 10
      Case Else
    End Select

    Return Points
  End Function 'CalculateMovementPoints

  ''' <summary>
  ''' Charges a per-hit price set by the save value, scaled by hits minus two.
  ''' </summary>
  Private Function CalculateHitSavePoints() As Integer
    Dim HitsValue As Integer = 0
    Dim Points As Integer = 0
    Dim SaveValue As Integer = 0

    'Get hits and save values
    If cboHitsValue.SelectedIndex > 0 Then HitsValue = cboHitsValue.SelectedItem
    ' Index 0 is the blank entry, so the value stays 0 unless a real save is chosen.
    If cboSaveValue.SelectedIndex > 0 Then SaveValue = cboSaveValue.SelectedItem

    'Points per hit for chosen save
    Select Case SaveValue
      Case 6
        Points = 5
      Case 5
        Points = 10
      Case 4
        Points = 20
      Case 3
        Points = 30
    End Select

    ' Both values must be chosen, otherwise the cost is 0. For example, 4 hits with a 4 save give
    ' 20 × (4 − 2) = 40, and 1 hit with a 6 save gives 5 × (1 − 2) = −5. A save outside 3 to 6
    ' costs 0 per hit.
    If HitsValue > 0 AndAlso SaveValue > 0 Then
      Points = Points * (HitsValue - 2)
    Else
      Points = 0
    End If

    Return Points
  End Function 'CalculateHitSavePoints

  Private Function CalculateAssaultPoints() As Integer
    Dim AssaultValue As Integer = 0
    Dim Points As Integer = 0

    If cboAssaultValue.SelectedIndex > 0 Then
      AssaultValue = cboAssaultValue.SelectedItem
      ' The first four entries carry fixed costs from −15 to 0 whatever their value. Later entries
      ' cost value × 10 − 40, so an item of 6 costs 20.
      Select Case cboAssaultValue.SelectedIndex
        Case 1 : Points = -15
        Case 2 : Points = -10
        Case 3 : Points = -5
        Case 4 : Points = 0
        Case Else : Points = (AssaultValue * 10) - 40
      End Select
    End If

    Return Points
  End Function 'CalculateAssaultPoints

  Private Function CalculatePrimaryAttacks() As Double

    ' Passes the attack type's list index rather than its text; CalculateAttacks matches indexes 1
    ' to 4 against "1" to "4".
    Return CalculateAttacks(cboAttacks.SelectedItem, _
                        cboRange.SelectedItem, _
                        cboAttackType.SelectedIndex, _
                        chkHardAttack.Checked, _
                        chkSoftAttack.Checked, _
                        chkHalfRange.Checked, _
                        chkStabilised.Checked)

  End Function 'CalculatePrimaryAttacks

  Private Function CalculateSecondaryAttacks() As Double

    Return CalculateAttacks(cboAttacks2.SelectedItem, _
                        cboRange2.SelectedItem, _
                        cboAttackType2.SelectedIndex, _
                        chkHardAttack2.Checked, _
                        chkSoftAttack2.Checked, _
                        chkHalfRange2.Checked, _
                        chkStabilised2.Checked)

  End Function 'CalculateSecondaryAttacks

  ''' <summary>
  ''' Prices one attack slot from its attack count, range and type, then applies the slot's
  ''' modifiers. An empty count or an unknown type gives 0.
  ''' </summary>
  Private Function CalculateAttacks(ByVal AttackValue As Object, ByVal Range As Object, ByVal AttackType As Object, _
                                    ByVal HardAttack As Boolean, _
                                    ByVal SoftAttack As Boolean, _
                                    ByVal HalfRange As Boolean, _
                                    ByVal Stabilised As Boolean) As Double

    Dim Points As Double = 0
    Dim AttackPerTankValue As Integer = 0
    Dim AdjustPointsForRange As Integer
    Dim RangeValue As Integer = 0

    AdjustPointsForRange = 0

    'Get attack vaue, assign to variable as integer
    If IsNumeric(AttackValue) Then
      ' Under late binding the numeric item converts implicitly; Nothing is not numeric, so an
      ' empty attacks combo returns 0 at once.
      AttackPerTankValue = AttackValue
    Else
      Return 0
    End If

    'Get range value for selected attack
    If Not Range Is Nothing Then Range = Range.ToString.Replace("cm", "")

    ' A range that is missing, not numeric or not in the table leaves the adjustment at 0.
    If IsNumeric(Range) Then
      RangeValue = Range
      Select Case RangeValue
        Case 10 : AdjustPointsForRange = -10
        Case 20 : AdjustPointsForRange = -5
        Case 30 : AdjustPointsForRange = 0
        Case 40 : AdjustPointsForRange = 10
        Case 50 : AdjustPointsForRange = 20
        Case 60 : AdjustPointsForRange = 30
        Case 80 : AdjustPointsForRange = 45 '15 + 30
        Case 100 : AdjustPointsForRange = 60 '30 + 30
        Case 120 : AdjustPointsForRange = 75 '45 + 30
        Case Else : AdjustPointsForRange = 0
      End Select
    End If

    ' The index arrives as Object and is compared with strings, which late binding does
    ' numerically. Index 0 or -1 matches nothing and gives 0.
    Select Case AttackType
      Case "1" '    '1 : Guns - Muzzle Loading
        ' Example: 3 attacks at 40cm give 3 × 15 − 30 + 10 = 25.
        Points = (AttackPerTankValue * 15) - 30 + AdjustPointsForRange
      Case "2" '    '2 : Beam - Infantry/ADU Speed  Energy/Mass-Driver /Rotary /Sub-Calibre
        ' Beam attacks count range at half weight. For example, 4 attacks at 60cm give 20 + 15 =
        ' 35.
        Points = (AttackPerTankValue * 5) + AdjustPointsForRange / 2
      Case "3" '    '2 : Machine Guns - Standard/Pulse
        ' Machine guns and missiles ignore range, so the range adjustment is dropped for types 3
        ' and 4.
        Points = (AttackPerTankValue * 15)
      Case "4" '    '3 : Missiles
        Points = (AttackPerTankValue * 20)
      Case Else
        Points = 0
    End Select

    ' Modifiers apply only to a positive base, so a negative or zero slot is never reduced or
    ' given the stabilised bonus.
    If Points > 0 Then
      'Add adjustments for attacks per tank
      If HardAttack Then Points -= (Points / 4)
      If SoftAttack Then Points -= (Points / 4)
      If HalfRange Then Points -= (Points / 4)
      If Stabilised Then Points += 10
    End If

    ' The Double result may be fractional; only the final total is rounded.
    Return Points

  End Function 'CalculateAttacks

  ''' <summary>
  ''' Sums flat bonuses and penalties for attributes, carrying capacity, slow firing and split fire.
  ''' </summary>
  Private Function CalculateUnitAttributePoints() As Double
    Dim SubTotal As Double = 0

    'Add or subtract points for each of the applicable buttons
    If chkAllRoundVision.Checked Then SubTotal += 20
    If chkConscripts.Checked Then SubTotal -= 5 ' 1 = Conscripts
    If chkDeploy.Checked Then SubTotal -= 5 ' 1 = Deploy
    If chkElite.Checked Then SubTotal += 5 ' (1/0) = Elite
    If chkExpendable.Checked Then SubTotal += 5 ' 1 = Expendable
    If chkIndependent.Checked Then SubTotal += 20
    If chkRecce.Checked Then SubTotal += 20
    If chkRestricted.Checked Then SubTotal -= 10 ' -1 = Restricted
    If chkStubborn.Checked Then SubTotal += 10
    If chkSupportTroops.Checked Then SubTotal -= 5 ' 1 = Support
    If chkTough.Checked Then SubTotal += 10
    If chkTunneller.Checked Then SubTotal += 10

    'Add value for middle column if Carrying Capacity is selected
    If cboCarryingCapacity.SelectedIndex > 0 Then
      'Get space value
      Dim CapacityValue As Integer = CInt(cboCarryingCapacity.SelectedItem.ToString.Replace("Spaces", "").Replace("Space", "").Trim)
      ' The text "4 Spaces" gives 4, which costs (4 − 2) × 5 = 10; two or fewer spaces add
      ' nothing.
      If CapacityValue > 2 Then SubTotal += ((CapacityValue - 2) * 5)
    End If

    'Subtract 5 points per attack for slow firing weapons
    If chkSlowFiring.Checked AndAlso cboAttacks.SelectedIndex > 0 Then
      ' Slow firing refunds 5 per attack in its slot. For example, 3 primary attacks give −15, and
      ' with no count chosen there is no refund.
      Dim AttackNumber As Integer = cboAttacks.SelectedItem
      SubTotal -= (AttackNumber * 5)
    End If

    If chkSlowFiring2.Checked AndAlso cboAttacks2.SelectedIndex > 0 Then
      Dim AttackNumber As Integer = cboAttacks2.SelectedItem
      SubTotal -= (AttackNumber * 5)
    End If

    'Add 10 points for all weapons on split fire
    If chkSplitFire.Checked Then SubTotal += 10
    ' Split fire is a flat 10 per slot, however many attacks the slot has.
    If chkSplitFire2.Checked Then SubTotal += 10

    Return SubTotal
  End Function 'CalculateUnitAttributePoints


  '****************************************************
  'Tech Upgrades
  '****************************************************
  Private Function CalculateTechUpgradePoints() As Double
    ' Totals tech options, then scales the whole subtotal by the tech level.
    Dim SubTotal As Double = 0
    Dim Attacks1 As Integer = 0
    Dim Attacks2 As Integer = 0
    Dim Hits As Integer = 0

    'Add 20 points for each of the applicable buttons
    If chkAdaptiveCamo.Checked Then SubTotal += 20
    If chkStealth.Checked Then SubTotal += 20
    If chkTargetDesignator.Checked Then SubTotal += 40 '20 + 20
    If chkTeleportation.Checked Then SubTotal += 40 '20 + 20

    'Get attacks and hits values
    If cboAttacks.SelectedIndex > 0 Then Attacks1 = cboAttacks.SelectedItem
    ' Blank or unset combos leave the count at 0, which skips that slot's per-attack charges
    ' below.
    If cboAttacks2.SelectedIndex > 0 Then Attacks2 = cboAttacks2.SelectedItem
    If cboHitsValue.SelectedIndex > 0 Then Hits = cboHitsValue.SelectedItem

    'Add points for attack options
    If Attacks1 > 0 Then
      ' Per-attack options multiply by the slot's count. For example, 3 primary attacks with
      ' Plasma and AA add 45 + 15 = 60.
      If chkAA.Checked Then SubTotal += (Attacks1 * 5)
      If chkAntiGrav.Checked Then SubTotal += (Attacks1 * 10)
      If chkAutoLinked.Checked Then SubTotal += (Attacks1 * 10)
      If chkCryonic.Checked Then SubTotal += (Attacks1 * 15)
      If chkHighImpact.Checked Then SubTotal += (Attacks1 * 10)
      If chkHVPenetrator.Checked Then SubTotal += (Attacks1 * 10)
      If chkPlasma.Checked Then SubTotal += (Attacks1 * 15)
      If chkPulse.Checked Then SubTotal += (Attacks1 * 10)
      If chkAreaFire.Checked Then SubTotal += (Attacks1 * 10)
      If chkIndirectFire.Checked Then SubTotal += (Attacks1 * 10)
    End If

    If Attacks2 > 0 Then
      If chkAA2.Checked Then SubTotal += (Attacks2 * 5)
      If chkAntiGrav2.Checked Then SubTotal += (Attacks2 * 10)
      If chkAutoLinked2.Checked Then SubTotal += (Attacks2 * 10)
      If chkCryonic2.Checked Then SubTotal += (Attacks2 * 15)
      If chkHighImpact2.Checked Then SubTotal += (Attacks2 * 10)
      If chkHVPenetrator2.Checked Then SubTotal += (Attacks2 * 10)
      If chkPlasma2.Checked Then SubTotal += (Attacks2 * 15)
      If chkPulse2.Checked Then SubTotal += (Attacks2 * 10)
      If chkAreaFire2.Checked Then SubTotal += (Attacks2 * 10)
      If chkIndirectFire2.Checked Then SubTotal += (Attacks2 * 10)
    End If

    'Add points for  power field
    If Hits > 0 Then If chkPowerShield.Checked Then SubTotal += (Hits * 20)

    'Add points for shield dome
    Select Case cboShieldDome.SelectedIndex
      ' The shield dome costs 60 per level by list position; index 0 or -1 adds nothing.
      Case 1
        SubTotal += 60
      Case 2
        SubTotal += 120
      Case 3
        SubTotal += 180
    End Select

    'Multiplier for tech level
    Select Case cboTechLevel.SelectedIndex
      ' The multiplier covers everything summed above, including the shield dome. For example, 60
      ' at index 1 becomes 30; indexes other than 1 and 3 leave the total unchanged.
      Case 3 ' 2 Advanced
        SubTotal = SubTotal * 2
      Case 1 '(1/2) Primitive
        SubTotal = SubTotal * 0.5
    End Select

    Return SubTotal

  End Function 'TechUpgrade

  '****************************************************
  'Rounding
  '****************************************************
  Private Function RoundToNearestFive(ByVal Value As Double) As Integer
    ' CInt rounds halves to the even number, so 22.5 gives 4.5, then 4, then 20, while 17.5 gives
    ' 3.5, then 4, then 20.
    Return CInt(Value / 5) * 5
  End Function

  ''' <summary>
  ''' None is the zero default, and the menu handlers pass values 1 to 8 to CreateNewUnit.
  ''' </summary>
  Private Enum UnitType As Integer
    None = 0
    Command = 1
    Recce = 2
    Infantry = 3
    InfantryUpgrade = 4
    Armoured = 5
    AirDefence = 6
    Artillery = 7
    Aircraft = 8
  End Enum

End Class
