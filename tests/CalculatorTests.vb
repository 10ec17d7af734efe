Imports System.Linq
Imports System.Reflection

''' <summary>
''' Drives frmMain as a user does: menu items by PerformClick, combo picks by SelectedIndex and
''' SelectionChangeCommitted, check boxes by Checked. Costs are read from the status bar.
''' </summary>
Public Class CalculatorTests

  ''' <summary>
  ''' Show raises the form's Load event, which writes the opening status and disables every group,
  ''' so each test starts from the state a user first sees.
  ''' </summary>
  Private Function NewForm() As frmMain
    Dim frm As New frmMain
    frm.Show()
    Return frm
  End Function

  ''' <summary>
  ''' The menu click goes through CreateNewUnit, which enables every group but the command group for
  ''' an infantry unit, so attack count changes are priced by the general calculator.
  ''' </summary>
  Private Function NewInfantryUnit() As frmMain
    Dim frm As frmMain = NewForm()
    frm.InfantryUnitToolStripMenuItem.PerformClick()
    Return frm
  End Function

  ''' <summary>
  ''' Setting SelectedIndex from code does not raise SelectionChangeCommitted, so the protected
  ''' OnSelectionChangeCommitted is invoked by reflection to run the form's handlers and
  ''' recalculate, as a user's pick would.
  ''' </summary>
  Private Sub Pick(ByVal cbo As ComboBox, ByVal Index As Integer)
    cbo.SelectedIndex = Index
    GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cbo, New Object() {EventArgs.Empty})
  End Sub

  ''' <summary>Starts the program through My.Application and runs Act on its main form once it is idle.</summary>
  Private Sub RunProgram(ByVal Act As Action(Of frmMain))
    ' OnIdle is declared before the lambda is assigned so that the lambda can remove itself; Idle
    ' is raised each time the message queue empties, and removing the handler first makes Act run
    ' only once.
    Dim OnIdle As EventHandler = Nothing
    OnIdle = Sub(sender, e)
               RemoveHandler Application.Idle, OnIdle
               Act(Application.OpenForms.OfType(Of frmMain).First)
             End Sub
    AddHandler Application.Idle, OnIdle
    ' Run starts the application with an empty command line and returns only when the program
    ' shuts down, so Act must end it; both callers do so by closing the main form.
    Dim App As New Global.MILENIA.Calculator.My.MyApplication
    App.Run(New String() {})
  End Sub

  ''' <summary>
  ''' Builds a space-separated list in a fixed order, so a test can compare every group at once
  ''' against one string; with nothing enabled the result is empty.
  ''' </summary>
  Private Function EnabledGroups(ByVal frm As frmMain) As String
    Dim Names As New List(Of String)
    If frm.grpCommand.Enabled Then Names.Add("Command")
    If frm.grpMovement.Enabled Then Names.Add("Movement")
    ' Enabled reads false while a parent is disabled, which is why Aircraft, with its movement
    ' group off, lists no MoveValue even though CreateNewUnit turns the combo on; Artillery turns
    ' off the combo alone.
    If frm.cboMoveValue.Enabled Then Names.Add("MoveValue")
    If frm.grpAssault.Enabled Then Names.Add("Assault")
    If frm.grpHitsSave.Enabled Then Names.Add("HitsSave")
    If frm.grpAttacks.Enabled Then Names.Add("Attacks")
    If frm.grpUnitAttributes.Enabled Then Names.Add("UnitAttributes")
    Return String.Join(" ", Names)
  End Function

  '****************************************************
  'USING THE PROGRAM
  '****************************************************
  <Fact>
  Public Sub StartOpensMainWindowWithEveryGroupDisabled()
    ' Seen is filled inside the idle callback, because the form is closed there and RunProgram
    ' returns only afterwards.
    Dim Seen As String = Nothing
    RunProgram(Sub(frm)
                 Seen = frm.Text & "|" & frm.StatusLabel.Text & "|" & frm.StatusLabelPoints.Text & "|" & EnabledGroups(frm)
                 frm.Close()
               End Sub)
    ' The empty last field means Load left every group and the move combo disabled.
    Assert.Equal("MILENIA Unit Cost Calculator|Select File --> New to calculate the cost of a new unit.|0 Points|", Seen)
  End Sub

  <Fact>
  Public Sub CommandUnitCostsTypeGravAndAttacks()
    Using frm = NewForm()
      frm.CommandUnitToolStripMenuItem.PerformClick()
      Assert.Equal("Create new Command Unit", frm.StatusLabel.Text)
      ' EnableCommandControls(True) turns on only the command and attack groups.
      Assert.Equal("Command Attacks", EnabledGroups(frm))
      Assert.True(frm.cboAttacks.Enabled)
      ' Inside the attack group only the attack count stays usable; Or combines the three flags
      ' here, so all of them must be off.
      Assert.False(frm.cboAttackType.Enabled Or frm.cboAttacks2.Enabled Or frm.chkHardAttack.Enabled)
      Pick(frm.cboCommandType, 1)
      Assert.Equal("150 Points", frm.StatusLabelPoints.Text)
      ' Checking the box raises CheckedChanged, which recalculates the command cost straight away.
      frm.chkCommandGrav.Checked = True
      Pick(frm.cboAttacks, 5)
      ' With the command group on, the attack count goes to the command calculator: 150 for the
      ' type, 10 for grav and (5 - 2) × 10 for five attacks.
      Assert.Equal("190 Points", frm.StatusLabelPoints.Text)
    End Using
  End Sub

  ''' <summary>
  ''' NewMenuIndex is a position in the File → New submenu, and the expected statuses show which
  ''' unit each position creates; infantry is picked again from an infantry unit, so a repeat of the
  ''' same type also clears.
  ''' </summary>
  <Theory>
  <InlineData(1, "Create new Recce Unit", "Movement MoveValue Assault HitsSave Attacks UnitAttributes")>
  <InlineData(2, "Create new Infantry Unit", "Movement MoveValue Assault HitsSave Attacks UnitAttributes")>
  <InlineData(3, "Create new Infantry Upgrade", "Attacks")>
  <InlineData(4, "Create new Armoured Unit", "Movement MoveValue Assault HitsSave Attacks UnitAttributes")>
  <InlineData(5, "Create new Air Defence Unit", "Movement MoveValue Assault HitsSave Attacks UnitAttributes")>
  <InlineData(6, "Create new Artillery Unit", "Movement HitsSave Attacks")>
  <InlineData(7, "Create new Aircraft Unit", "HitsSave Attacks")>
  Public Sub NewUnitClearsFieldsAndEnablesItsGroups(ByVal NewMenuIndex As Integer, ByVal Status As String, ByVal Groups As String)
    Using frm = NewInfantryUnit()
      ' Values are set first in different groups, including the second attack tab, so the new unit
      ' can be checked for clearing of both combos and check boxes.
      Pick(frm.cboMoveValue, 4)
      frm.chkElite.Checked = True
      frm.chkSoftAttack2.Checked = True
      frm.NewToolStripMenuItem.DropDownItems(NewMenuIndex).PerformClick()
      Assert.Equal(Status, frm.StatusLabel.Text)
      Assert.Equal(Groups, EnabledGroups(frm))
      ' ClearControls recurses into group boxes and tab pages, so nested controls also end up
      ' unselected or unchecked.
      Assert.Equal(-1, frm.cboMoveValue.SelectedIndex)
      Assert.False(frm.chkElite.Checked Or frm.chkSoftAttack2.Checked)
      ' The first attack tab is reselected even when another tab was showing.
      Assert.Same(frm.tabAttacks1, frm.tabAttacks.SelectedTab)
      ' Unchecking the boxes recalculated along the way, but the points are reset to zero after
      ' the clearing, so none of those totals remain.
      Assert.Equal("0 Points", frm.StatusLabelPoints.Text)
    End Using
  End Sub

  <Fact>
  Public Sub UnitCostSumsEveryPartAndRoundsToFive()
    ' Each Pick and check recalculates, but only the totals after the last change are asserted, so
    ' they depend only on the final state.
    Using frm = NewInfantryUnit()
      Pick(frm.cboMovementType, 3)    ' Grav +10
      Pick(frm.cboMoveValue, 4)       ' 20cm +10
      Pick(frm.cboAssaultValue, 5)    ' 5 → 10
      Pick(frm.cboHitsValue, 2)       ' 4 hits
      Pick(frm.cboSaveValue, 3)       ' save 4: 20 × 2 = 40
      Pick(frm.cboAttackType, 1)      ' guns: 4 × 15 - 30 + 10 (40cm) = 40
      Pick(frm.cboAttacks, 4)
      Pick(frm.cboRange, 4)
      frm.chkStabilised.Checked = True ' +10
      Pick(frm.cboAttackType2, 2)     ' beam: 3 × 5 + (-5 / 2) = 12.5
      Pick(frm.cboAttacks2, 3)
      Pick(frm.cboRange2, 2)
      frm.chkTough.Checked = True     ' +10
      frm.chkPlasma.Checked = True    ' 4 attacks × 15 = 60
      ' 202.5 / 5 = 40.5, and CInt rounds the half to the even 40, so the beam's half point rounds
      ' down.
      Assert.Equal("200 Points", frm.StatusLabelPoints.Text) ' 202.5
      Pick(frm.cboShieldDome, 1)      ' +60
      Pick(frm.cboTechLevel, 3)       ' tech upgrades × 2: 240 rather than 120
      ' 382.5 / 5 = 76.5 rounds to the even 76, giving 380.
      Assert.Equal("380 Points", frm.StatusLabelPoints.Text) ' 382.5
    End Using
  End Sub

  <Fact>
  Public Sub HardAndSoftAttackExcludeEachOtherOnEachTab()
    Using frm = NewInfantryUnit()
      Pick(frm.cboAttackType, 4)      ' missiles: 2 × 20 = 40
      Pick(frm.cboAttacks, 2)
      ' Missiles with two attacks cost 40; hard attack takes a quarter off, so 30 is shown.
      frm.chkHardAttack.Checked = True
      ' Checking soft first recalculates with both boxes on, giving 22.5, and then clears hard,
      ' whose own handler recalculates with soft alone.
      frm.chkSoftAttack.Checked = True
      Assert.False(frm.chkHardAttack.Checked)
      ' The assert sees 30 rather than 20 from the 22.5 step, because the cleared box's handler
      ' runs last.
      Assert.Equal("30 Points", frm.StatusLabelPoints.Text)
      frm.chkHardAttack.Checked = True
      Assert.False(frm.chkSoftAttack.Checked)
      ' The second tab's pair has its own handlers and is exercised in the opposite order.
      frm.chkSoftAttack2.Checked = True
      frm.chkHardAttack2.Checked = True
      Assert.False(frm.chkSoftAttack2.Checked)
      frm.chkSoftAttack2.Checked = True
      Assert.False(frm.chkHardAttack2.Checked)
      ' Changes on the second tab leave the first tab's choice in place.
      Assert.True(frm.chkHardAttack.Checked)
    End Using
  End Sub

  <Fact>
  Public Sub HelpAboutShowsTitleAndVersionAndOKClosesIt()
    Dim Seen As String = Nothing
    Dim OnIdle As EventHandler = Nothing
    ' ShowDialog runs its own message loop, which raises Application.Idle; the handler waits until
    ' the About form is open, then reads it and closes it, so the blocked menu click can return.
    OnIdle = Sub(sender, e)
               Dim frm = Application.OpenForms.OfType(Of frmAbout).FirstOrDefault
               If frm Is Nothing Then Return
               RemoveHandler Application.Idle, OnIdle
               Seen = frm.lblTitle.Text & "|" & frm.lblVersion.Text
               ' The test relies on OK ending ShowDialog; otherwise the About click below never
               ' returns.
               frm.btnOK.PerformClick()
             End Sub
    Using frm = NewForm()
      AddHandler Application.Idle, OnIdle
      Try
        ' PerformClick blocks here until the dialog closes.
        frm.AboutToolStripMenuItem.PerformClick()
      Finally
        ' Removing the handler in Finally keeps it from running in later tests if the dialog never
        ' opened or an exception was thrown.
        RemoveHandler Application.Idle, OnIdle
      End Try
    End Using
    ' The expected version is built with the same expression the About form uses when it loads.
    Assert.Equal("MILENIA Unit Cost Calculator|Version " & My.Application.Info.Version.ToString, Seen)
    ' The menu handler disposes the dialog after it closes, so no About form remains open.
    Assert.Empty(Application.OpenForms.OfType(Of frmAbout))
  End Sub

  <Fact>
  Public Sub FileExitClosesTheWindowAndEndsTheProgram()
    Dim Main As frmMain = Nothing
    RunProgram(Sub(frm)
                 Main = frm
                 ' Exit closes the main form, which ends the program and lets RunProgram return.
                 frm.ExitToolStripMenuItem.PerformClick()
               End Sub)
    ' Closing a form that was shown modelessly disposes it, which this assert confirms.
    Assert.True(Main.IsDisposed)
    Assert.Empty(Application.OpenForms.OfType(Of frmMain))
  End Sub

  '****************************************************
  'COST RULES
  '****************************************************
  <Theory>
  <InlineData(1, 0, "5 Points")>
  <InlineData(3, 0, "10 Points")>
  <InlineData(4, 0, "20 Points")>
  <InlineData(5, 0, "-10 Points")>
  <InlineData(0, 8, "40 Points")>
  Public Sub MovementCostsTypeAndMoveAboveTen(ByVal MovementType As Integer, ByVal MoveValue As Integer, ByVal Expected As String)
    ' Only the two movement combos are set, so the total is the movement part alone: index 1 adds
    ' 5, 3 adds 10, 4 adds 20 and 5 takes 10 off.
    Using frm = NewInfantryUnit()
      Pick(frm.cboMovementType, MovementType)
      ' Move index 0 adds nothing for distance; in the last case 40 is the move minus 10, so the
      ' item at index 8 reads 50cm.
      Pick(frm.cboMoveValue, MoveValue)
      Assert.Equal(Expected, frm.StatusLabelPoints.Text)
    End Using
  End Sub

  <Theory>
  <InlineData(1, "-15 Points")>
  <InlineData(4, "0 Points")>
  <InlineData(16, "120 Points")>
  Public Sub AssaultUsesTableToFourThenTenAPoint(ByVal AssaultIndex As Integer, ByVal Expected As String)
    ' Indexes 1 to 4 come from the fixed table; index 16 is priced from its item, 16 × 10 - 40 =
    ' 120.
    Using frm = NewInfantryUnit()
      Pick(frm.cboAssaultValue, AssaultIndex)
      Assert.Equal(Expected, frm.StatusLabelPoints.Text)
    End Using
  End Sub

  <Theory>
  <InlineData(1, 1, "5 Points")>
  <InlineData(6, 4, "180 Points")>
  <InlineData(3, 0, "0 Points")>
  <InlineData(0, 2, "0 Points")>
  Public Sub HitsAndSaveCostPerHitAboveTwoOnlyWhenBothChosen(ByVal HitsIndex As Integer, ByVal SaveIndex As Integer, ByVal Expected As String)
    ' Hits index 1 is 3 hits and save index 1 is save 6, so 5 × (3 - 2) = 5; hits index 6 with
    ' save index 4 gives 30 × (8 - 2) = 180; either index at 0 makes the part 0.
    Using frm = NewInfantryUnit()
      Pick(frm.cboHitsValue, HitsIndex)
      Pick(frm.cboSaveValue, SaveIndex)
      Assert.Equal(Expected, frm.StatusLabelPoints.Text)
    End Using
  End Sub

  <Theory>
  <InlineData(1, 3, 9, "90 Points")>
  <InlineData(1, 1, 1, "-25 Points")>
  <InlineData(2, 4, 7, "40 Points")>
  <InlineData(3, 2, 9, "30 Points")>
  <InlineData(4, 2, 1, "40 Points")>
  <InlineData(0, 5, 9, "0 Points")>
  <InlineData(4, 0, 9, "0 Points")>
  Public Sub AttackCostsByTypeCountAndRange(ByVal AttackType As Integer, ByVal Attacks As Integer, ByVal Range As Integer, ByVal Expected As String)
    ' Only the second attack tab is used, so the total is that weapon alone: guns 1 at 10cm give
    ' 15 - 30 - 10 = -25, beam 4 at 80cm gives 20 + 45 / 2 = 42.5, which rounds to the even 40,
    ' machine guns and missiles ignore range, and no type or no numeric count costs 0.
    Using frm = NewInfantryUnit()
      Pick(frm.cboAttackType2, AttackType)
      Pick(frm.cboAttacks2, Attacks)
      Pick(frm.cboRange2, Range)
      Assert.Equal(Expected, frm.StatusLabelPoints.Text)
    End Using
  End Sub

  <Fact>
  Public Sub AttackOptionsCompoundOnPositiveCostOnly()
    Using frm = NewInfantryUnit()
      Pick(frm.cboAttackType, 4)      ' missiles: 2 × 20 = 40
      Pick(frm.cboAttacks, 2)
      frm.chkHardAttack.Checked = True
      frm.chkHalfRange.Checked = True ' 40 → 30 → 22.5
      ' 22.5 / 5 = 4.5 rounds to the even 4, giving 20.
      Assert.Equal("20 Points", frm.StatusLabelPoints.Text)
      frm.chkStabilised.Checked = True ' 32.5
      ' 32.5 / 5 = 6.5 rounds to the even 6, giving 30.
      Assert.Equal("30 Points", frm.StatusLabelPoints.Text)
      ' The range combo is still unselected at this point, so the guns briefly cost 2 × 15 - 30 =
      ' 0.
      Pick(frm.cboAttackType, 1)      ' guns: 2 × 15 - 30 - 10 (10cm) = -10, options ignored
      Pick(frm.cboRange, 1)
      ' At -10 the weapon cost is not positive, so hard attack, half range and the stabilised 10
      ' are all skipped.
      Assert.Equal("-10 Points", frm.StatusLabelPoints.Text)
    End Using
  End Sub

  <Fact>
  Public Sub UnitAttributesCarryingCapacitySlowAndSplitFire()
    Using frm = NewInfantryUnit()
      For Each chk In New CheckBox() {frm.chkAllRoundVision, frm.chkConscripts, frm.chkDeploy, frm.chkElite, frm.chkExpendable, frm.chkIndependent, frm.chkRecce, frm.chkRestricted, frm.chkStubborn, frm.chkSupportTroops, frm.chkTough, frm.chkTunneller, frm.chkMassive}
        chk.Checked = True
      Next
      ' The twelve priced boxes sum to 75; Massive recalculates through the shared handler but
      ' adds nothing.
      Assert.Equal("75 Points", frm.StatusLabelPoints.Text)
      Pick(frm.cboCarryingCapacity, 2) ' the first two spaces are free
      Assert.Equal("75 Points", frm.StatusLabelPoints.Text)
      ' Index 5 reads 5 spaces, adding (5 - 2) × 5 = 15.
      Pick(frm.cboCarryingCapacity, 5) ' +15
      frm.chkSlowFiring.Checked = True ' no attacks chosen: nothing off
      frm.chkSplitFire.Checked = True  ' +10
      frm.chkSplitFire2.Checked = True ' +10
      Assert.Equal("110 Points", frm.StatusLabelPoints.Text)
      ' Slow firing now counts three attacks, while with no attack type the weapon itself still
      ' costs 0.
      Pick(frm.cboAttacks, 3)          ' slow firing: -15
      frm.chkSlowFiring2.Checked = True
      ' Slow firing 2 was checked while the second count was empty, so it takes 5 off only once
      ' the count is picked.
      Pick(frm.cboAttacks2, 1)         ' -5
      Assert.Equal("90 Points", frm.StatusLabelPoints.Text)
    End Using
  End Sub

  <Fact>
  Public Sub TechUpgradesCountPerAttackAndPerHit()
    Using frm = NewInfantryUnit()
      frm.chkAdaptiveCamo.Checked = True
      frm.chkStealth.Checked = True
      frm.chkTargetDesignator.Checked = True
      frm.chkTeleportation.Checked = True
      For Each chk In New CheckBox() {frm.chkAA, frm.chkAntiGrav, frm.chkAutoLinked, frm.chkCryonic, frm.chkHighImpact, frm.chkHVPenetrator, frm.chkPlasma, frm.chkPulse, frm.chkAreaFire, frm.chkIndirectFire, frm.chkAA2, frm.chkPlasma2}
        chk.Checked = True
      Next
      frm.chkPowerShield.Checked = True
      Assert.Equal("120 Points", frm.StatusLabelPoints.Text) ' no attacks or hits chosen
      ' Each first-tab option is multiplied by the attack count, and the ten checked options sum
      ' to 105 per attack.
      Pick(frm.cboAttacks, 2)          ' 2 × 105 = 210
      Pick(frm.cboAttacks2, 1)         ' 5 + 15 = 20
      Pick(frm.cboHitsValue, 2)        ' power shield: 4 × 20 = 80
      ' 120 + 210 + 20 + 80 = 430, and with no tech level chosen nothing is scaled.
      Assert.Equal("430 Points", frm.StatusLabelPoints.Text)
    End Using
  End Sub

  <Fact>
  Public Sub ShieldDomeChangesTheShownTotalAtOnce()
    Using frm = NewInfantryUnit()
      ' Each dome index replaces the dome price rather than adding to it, so index 3 then shows
      ' 180, not 240.
      Pick(frm.cboShieldDome, 1)
      Assert.Equal("60 Points", frm.StatusLabelPoints.Text)
      Pick(frm.cboShieldDome, 3)
      Assert.Equal("180 Points", frm.StatusLabelPoints.Text)
    End Using
  End Sub

  <Theory>
  <InlineData(1, "15 Points")>
  <InlineData(2, "25 Points")>
  <InlineData(3, "45 Points")>
  Public Sub TechLevelMultipliesTechUpgradesOnly(ByVal TechLevel As Integer, ByVal Expected As String)
    Using frm = NewInfantryUnit()
      frm.chkElite.Checked = True      ' 5, not multiplied
      frm.chkStealth.Checked = True    ' 20: Primitive halves, Contemporary keeps, Advanced doubles
      ' Elite's 5 is never scaled, while stealth becomes 10, 20 or 40; index 2 is not a case in
      ' the tech-level Select, so it leaves the upgrades unchanged.
      Pick(frm.cboTechLevel, TechLevel)
      Assert.Equal(Expected, frm.StatusLabelPoints.Text)
    End Using
  End Sub

  <Fact>
  Public Sub CommandGravNeedsATypeAndAttacksCountAboveTwo()
    Using frm = NewForm()
      frm.CommandUnitToolStripMenuItem.PerformClick()
      frm.chkCommandGrav.Checked = True
      ' Grav adds nothing without a command type, and two attacks are not above two, so the cost
      ' stays 0.
      Pick(frm.cboAttacks, 2)
      Assert.Equal("0 Points", frm.StatusLabelPoints.Text)
      Pick(frm.cboCommandType, 11)     ' 15 + 10 grav
      Assert.Equal("25 Points", frm.StatusLabelPoints.Text)
      ' Three attacks add (3 - 2) × 10.
      Pick(frm.cboAttacks, 3)
      Assert.Equal("35 Points", frm.StatusLabelPoints.Text)
    End Using
  End Sub

  <Fact>
  Public Sub AttackCountUsesTheGeneralCostOutsideCommandUnits()
    Using frm = NewForm()
      frm.CommandUnitToolStripMenuItem.PerformClick()
      ' The Armoured click runs EnableControls(True) and then turns the command group off, so the
      ' later attack count goes to the general calculator; EnableControls also re-enables the
      ' attack type combo that command mode disabled.
      frm.ArmouredUnitToolStripMenuItem.PerformClick()
      Pick(frm.cboAttacks, 5)          ' command cost would be 30; no attack type costs 0
      ' The general calculator returns 0 when no attack type is chosen, while the command one
      ' would have shown 30.
      Assert.Equal("0 Points", frm.StatusLabelPoints.Text)
      Pick(frm.cboAttackType, 3)       ' machine guns: 5 × 15
      Assert.Equal("75 Points", frm.StatusLabelPoints.Text)
    End Using
  End Sub

End Class
