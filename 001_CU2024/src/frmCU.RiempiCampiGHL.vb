' Copies values already held in form-level variables into the editors of frmCU for quadri L, H and
' G, so that a record loaded into those variables appears on screen. Each quadro is a separate
' block guarded by its own checkbox (chkQuadroL, chkQuadroH or chkQuadroG), and those boxes must
' be set before the call. Text boxes take values through Text and checkboxes through Checked.
' Combos take them either through Text, with zero shown as blank, or through EditValue unchanged.
' Seven DC variables are trimmed and split character by character onto rows of twelve checkboxes,
' and one On Error handler covers the whole routine.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid

Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Fills the L, H and G controls from their variables in one pass. It reads variables and
    ''' writes controls, except for the seven DC strings it trims in place before splitting them.
    ''' Nothing is read back from the editors, so the variables must already hold the record to
    ''' show. The blocks are tested in the order L, H, G, and none of the statements shown here
    ''' reads a control that another block writes, so any mix of the three quadri can be filled in a
    ''' single call.
    ''' </summary>
    Private Sub RiempiCampiGHL()

        ' The handler is armed for the whole routine, loops included. A statement that raises an
        ' error jumps to errHandler instead of reaching the caller, for example when a variable
        ' holds a value that VB cannot convert to the property it is assigned to. Whether the
        ' remaining controls are still filled is decided there from the result of GestioneERRORE,
        ' so a failure can leave the form only partly updated.
        On Error GoTo errHandler

        ' ***************************
        ' *** versione 3.18.11.0  ***
        ' ***************************

        If chkQuadroL.Checked = True Then

            ' ****************
            ' *** Quadro L ***
            ' ****************

            ' **************************************************************************
            txtLB001001.Text = LB001001
            ' Quadro L is five rows of 21 fields each: LB001001 to LB001021, plus the same
            ' suffixes offset by 100, 200, 300 and 400. Every row has the same layout: a text box,
            ' two checkboxes, a combo, sixteen text boxes and a closing checkbox. Checkbox fields
            ' go straight into Checked and are converted under VB's rules when the variable is not
            ' Boolean, so a variable holding a number checks the box when it is nonzero and clears
            ' it when it is zero.
            chkLB001002.Checked = LB001002
            chkLB001003.Checked = LB001003
            ' A variable equal to zero clears the combo to empty text instead of showing "0", and
            ' any other value is written as its text. Traced: LB001004 = 2 sets the combo text to
            ' "2", while LB001004 = 0 sets it to "", so zero reads as no selection. Every combo
            ' below that is filled through Text repeats this zero test, unlike the combos filled
            ' through EditValue, which get their variable as is.
            If LB001004 = 0 Then cmbLB001004.Text = "" Else cmbLB001004.Text = LB001004
            ' The sixteen text boxes from suffix 05 to 20 take their variables through Text, and
            ' VB converts a numeric variable to its string form. No formatting, rounding or zero
            ' suppression is applied here, so a zero amount shows as "0" in a text box even though
            ' a zero shows as blank in the combo just above.
            txtLB001005.Text = LB001005
            txtLB001006.Text = LB001006
            txtLB001007.Text = LB001007
            txtLB001008.Text = LB001008
            txtLB001009.Text = LB001009
            txtLB001010.Text = LB001010
            txtLB001011.Text = LB001011
            txtLB001012.Text = LB001012
            txtLB001013.Text = LB001013
            txtLB001014.Text = LB001014
            txtLB001015.Text = LB001015
            txtLB001016.Text = LB001016
            txtLB001017.Text = LB001017
            txtLB001018.Text = LB001018
            txtLB001019.Text = LB001019
            txtLB001020.Text = LB001020
            ' Each L row ends with a checkbox filled by the same Checked conversion as the two at
            ' suffixes 02 and 03.
            chkLB001021.Checked = LB001021

            ' **************************************************************************

            ' **************************************************************************
            txtLB001101.Text = LB001101
            ' In the second row of L, every suffix is the first row's plus 100. Each control name
            ' repeats its variable's name after the txt, chk or cmb prefix, and that naming match
            ' is the only link this routine keeps between a variable and its control. A field
            ' added to a row therefore needs a variable, a control with the same suffix and its
            ' own line here.
            chkLB001102.Checked = LB001102
            chkLB001103.Checked = LB001103
            ' LB001104 gets the same zero test as LB001004: a zero leaves cmbLB001104 blank, and
            ' any other value is shown as text.
            If LB001104 = 0 Then cmbLB001104.Text = "" Else cmbLB001104.Text = LB001104
            txtLB001105.Text = LB001105
            txtLB001106.Text = LB001106
            txtLB001107.Text = LB001107
            txtLB001108.Text = LB001108
            txtLB001109.Text = LB001109
            txtLB001110.Text = LB001110
            txtLB001111.Text = LB001111
            txtLB001112.Text = LB001112
            txtLB001113.Text = LB001113
            txtLB001114.Text = LB001114
            txtLB001115.Text = LB001115
            txtLB001116.Text = LB001116
            txtLB001117.Text = LB001117
            txtLB001118.Text = LB001118
            txtLB001119.Text = LB001119
            txtLB001120.Text = LB001120
            chkLB001121.Checked = LB001121

            ' **************************************************************************

            ' **************************************************************************
            txtLB001201.Text = LB001201
            ' The third row, suffixes 201 to 221, repeats the layout of the first two: two
            ' checkboxes, a zero-tested combo at 204, sixteen text boxes and a closing checkbox at
            ' 221.
            chkLB001202.Checked = LB001202
            chkLB001203.Checked = LB001203
            If LB001204 = 0 Then cmbLB001204.Text = "" Else cmbLB001204.Text = LB001204
            txtLB001205.Text = LB001205
            txtLB001206.Text = LB001206
            txtLB001207.Text = LB001207
            txtLB001208.Text = LB001208
            txtLB001209.Text = LB001209
            txtLB001210.Text = LB001210
            txtLB001211.Text = LB001211
            txtLB001212.Text = LB001212
            txtLB001213.Text = LB001213
            txtLB001214.Text = LB001214
            txtLB001215.Text = LB001215
            txtLB001216.Text = LB001216
            txtLB001217.Text = LB001217
            txtLB001218.Text = LB001218
            txtLB001219.Text = LB001219
            txtLB001220.Text = LB001220
            chkLB001221.Checked = LB001221

            ' **************************************************************************

            ' **************************************************************************
            txtLB001301.Text = LB001301
            ' The fourth row, suffixes 301 to 321, applies the Checked conversion at 302 and 303
            ' and the zero-to-blank rule to its combo at 304.
            chkLB001302.Checked = LB001302
            chkLB001303.Checked = LB001303
            If LB001304 = 0 Then cmbLB001304.Text = "" Else cmbLB001304.Text = LB001304
            txtLB001305.Text = LB001305
            txtLB001306.Text = LB001306
            txtLB001307.Text = LB001307
            txtLB001308.Text = LB001308
            txtLB001309.Text = LB001309
            txtLB001310.Text = LB001310
            txtLB001311.Text = LB001311
            txtLB001312.Text = LB001312
            txtLB001313.Text = LB001313
            txtLB001314.Text = LB001314
            txtLB001315.Text = LB001315
            txtLB001316.Text = LB001316
            txtLB001317.Text = LB001317
            txtLB001318.Text = LB001318
            txtLB001319.Text = LB001319
            txtLB001320.Text = LB001320
            chkLB001321.Checked = LB001321

            ' **************************************************************************

            ' **************************************************************************
            txtLB001401.Text = LB001401
            ' The fifth and last row of L covers suffixes 401 to 421. After chkLB001421 the L
            ' block ends, and control moves on to the H test whatever happened here.
            chkLB001402.Checked = LB001402
            chkLB001403.Checked = LB001403
            If LB001404 = 0 Then cmbLB001404.Text = "" Else cmbLB001404.Text = LB001404
            txtLB001405.Text = LB001405
            txtLB001406.Text = LB001406
            txtLB001407.Text = LB001407
            txtLB001408.Text = LB001408
            txtLB001409.Text = LB001409
            txtLB001410.Text = LB001410
            txtLB001411.Text = LB001411
            txtLB001412.Text = LB001412
            txtLB001413.Text = LB001413
            txtLB001414.Text = LB001414
            txtLB001415.Text = LB001415
            txtLB001416.Text = LB001416
            txtLB001417.Text = LB001417
            txtLB001418.Text = LB001418
            txtLB001419.Text = LB001419
            txtLB001420.Text = LB001420
            chkLB001421.Checked = LB001421

            ' **************************************************************************

        End If

        ' The H test is independent of the L test above, so H is filled whenever chkQuadroH is
        ' checked, even if L was skipped. When the box is unchecked, every AU control below keeps
        ' whatever it showed before this call.
        If chkQuadroH.Checked = True Then

            ' ****************
            ' *** Quadro H ***
            ' ****************

            ' versione 3.6.14.0

            cmbAU001001.EditValue = AU001001
            ' cmbAU001001, just above, gets its variable through EditValue rather than Text and
            ' with no zero test. Whatever the variable holds, zero included, goes to the editor
            ' unchanged, and the editor decides what to display. This holds for every cmb
            ' EditValue line in this routine.
            txtAU001002.Text = AU001002
            ' chkAU001003 uses the same Checked conversion as the L checkboxes, so a numeric
            ' variable checks it when nonzero.
            chkAU001003.Checked = AU001003
            txtAU001004.Text = AU001004
            txtAU001005.Text = AU001005
            ' When AU001006 equals Nothing, the combo is cleared.
            ' For a number that means zero; for a string it means empty or Nothing under VB
            ' comparison. Like the combos cleared with "" elsewhere in this routine, no old
            ' choice stays showing when switching between records. Otherwise the value
            ' goes in as a string through CStr.
            If AU001006 <> Nothing Then cmbAU001006.EditValue = CStr(AU001006) Else cmbAU001006.EditValue = Nothing
            ' From here the AU text boxes run from AU001007 to AU001022 with no break. Each one is
            ' an independent assignment, so if one of them fails and the handler resumes, only
            ' that single control is skipped.
            txtAU001007.Text = AU001007
            txtAU001008.Text = AU001008
            txtAU001009.Text = AU001009
            txtAU001010.Text = AU001010
            txtAU001011.Text = AU001011
            txtAU001012.Text = AU001012
            txtAU001013.Text = AU001013
            txtAU001014.Text = AU001014
            txtAU001015.Text = AU001015
            txtAU001016.Text = AU001016
            txtAU001017.Text = AU001017
            txtAU001018.Text = AU001018
            txtAU001019.Text = AU001019
            txtAU001020.Text = AU001020
            txtAU001021.Text = AU001021
            txtAU001022.Text = AU001022

            ' After AU001022 the numbering resumes at AU001029. Only the suffixes written in this
            ' block are filled by this routine, and each is again a direct variable-to-text copy.
            txtAU001029.Text = AU001029
            txtAU001030.Text = AU001030
            txtAU001032.Text = AU001032
            ' cmbAU001033 is another EditValue combo and receives its variable with no zero test.
            ' By contrast, the AU001006 combo above is set to Nothing when its variable is
            ' Nothing.
            cmbAU001033.EditValue = AU001033
            txtAU001034.Text = AU001034
            txtAU001035.Text = AU001035
            ' chkAU001036 is the second checkbox in H and follows the same Checked conversion as
            ' chkAU001003.
            chkAU001036.Checked = AU001036
            txtAU001037.Text = AU001037
            txtAU001038.Text = AU001038
            txtAU001039.Text = AU001039
            txtAU001041.Text = AU001041
            txtAU001042.Text = AU001042
            txtAU001052.Text = AU001052
            txtAU001053.Text = AU001053
            txtAU001054.Text = AU001054
            txtAU001055.Text = AU001055
            txtAU001056.Text = AU001056
            txtAU001057.Text = AU001057
            txtAU001058.Text = AU001058
            txtAU001059.Text = AU001059
            txtAU001060.Text = AU001060
            txtAU001061.Text = AU001061
            txtAU001062.Text = AU001062
            txtAU001071.Text = AU001071
            txtAU001072.Text = AU001072
            txtAU001073.Text = AU001073

            ' AU001101 to AU001108 are eight text boxes filled in suffix order. Like every H text
            ' box they take the string form of their variable with no formatting, so a numeric
            ' amount appears exactly as VB converts it.
            txtAU001101.Text = AU001101
            txtAU001102.Text = AU001102
            txtAU001103.Text = AU001103
            txtAU001104.Text = AU001104
            txtAU001105.Text = AU001105
            txtAU001106.Text = AU001106
            txtAU001107.Text = AU001107
            txtAU001108.Text = AU001108

            ' AU001131 to AU001138 are eight more text boxes and close the H block. After the last
            ' one, control goes to the G test.
            txtAU001131.Text = AU001131
            txtAU001132.Text = AU001132
            txtAU001133.Text = AU001133
            txtAU001134.Text = AU001134
            txtAU001135.Text = AU001135
            txtAU001136.Text = AU001136
            txtAU001137.Text = AU001137
            txtAU001138.Text = AU001138

        End If

        If chkQuadroG.Checked = True Then

            ' ****************
            ' *** Quadro G ***
            ' ****************

            ' versione 3.6.14.0
            ' NUOVI CAMPI AGGIUNTI PER VERSIONE 18.11.01

            txtDB001001.Text = DB001001                ' MODIFICATO 28/10/2019
            ' The trailing comments on these lines only mark when each line was changed and have
            ' no effect. Every one of these lines is a plain copy from a variable to a text box.
            txtDB001002.Text = DB001002                ' MODIFICATO 28/10/2019
            txtDB001003.Text = DB001003                ' MODIFICATO 28/10/2019
            txtDB001004.Text = DB001004                ' MODIFICATO 28/10/2019
            txtDB001005.Text = DB001005                ' MODIFICATO 28/10/2019
            txtDB001006.Text = DB001006                ' MODIFICATO 28/10/2019
            txtDB001007.Text = DB001007                ' MODIFICATO 28/10/2019
            txtDB001008.Text = DB001008                ' MODIFICATO 28/10/2019
            txtDB001009.Text = DB001009                ' MODIFICATO 28/10/2019
            ' chkDB001010 is the first checkbox in G and uses the same Checked conversion as the L
            ' and H checkboxes.
            chkDB001010.Checked = DB001010             ' MODIFICATO 19/10/2020
            ' This is the zero-to-blank rule again: DB001011 = 0 leaves cmbDB001011 empty, and
            ' DB001011 = 5 shows "5".
            If DB001011 = 0 Then cmbDB001011.Text = "" Else cmbDB001011.Text = DB001011   ' MODIFICATO 29/10/2019

            ' DB001012 is copied on its own before the run that starts at DB001021. The blank
            ' lines only group the fields by suffix.
            txtDB001012.Text = DB001012                ' MODIFICATO 02/11/2019

            txtDB001021.Text = DB001021                ' MODIFICATO 28/10/2019
            txtDB001022.Text = DB001022                ' MODIFICATO 28/10/2019
            txtDB001023.Text = DB001023                ' MODIFICATO 28/10/2019
            txtDB001024.Text = DB001024                ' MODIFICATO 28/10/2019
            txtDB001025.Text = DB001025                ' MODIFICATO 28/10/2019
            txtDB001026.Text = DB001026                ' MODIFICATO 28/10/2019
            txtDB001027.Text = DB001027                ' MODIFICATO 28/10/2019
            txtDB001028.Text = DB001028                ' MODIFICATO 19/10/2020
            txtDB001029.Text = DB001029                ' MODIFICATO 19/10/2020
            txtDB001030.Text = DB001030                ' MODIFICATO 19/10/2020
            txtDB001031.Text = DB001031                ' MODIFICATO 19/10/2020
            txtDB001032.Text = DB001032                ' MODIFICATO 19/10/2020
            txtDB001033.Text = DB001033                ' MODIFICATO 19/10/2020
            txtDB001034.Text = DB001034                ' MODIFICATO 19/10/2020
            txtDB001035.Text = DB001035                ' MODIFICATO 19/10/2020
            txtDB001036.Text = DB001036                ' MODIFICATO 02/11/2019

            ' cmbDB001051 is the first G combo filled through EditValue. It receives its variable
            ' with no zero test, unlike Text-filled combos such as cmbDB001011 above.
            cmbDB001051.EditValue = DB001051           ' MODIFICATO 02/11/2019
            ' chkDB001052 uses the ordinary Checked conversion.
            chkDB001052.Checked = DB001052             ' MODIFICATO 02/11/2019

            txtDB001054.Text = DB001054                ' MODIFICATO 02/11/2019
            txtDB001055.Text = DB001055                ' MODIFICATO 02/11/2019

            txtDB001061.Text = DB001061                ' MODIFICATO 02/11/2019
            txtDB001062.Text = DB001062                ' MODIFICATO 02/11/2019
            txtDB001063.Text = DB001063                ' MODIFICATO 02/11/2019
            txtDB001064.Text = DB001064                ' MODIFICATO 02/11/2019

            txtDB001071.Text = DB001071                ' MODIFICATO 02/11/2019
            txtDB001072.Text = DB001072                ' MODIFICATO 02/11/2019
            txtDB001073.Text = DB001073                ' MODIFICATO 02/11/2019
            txtDB001074.Text = DB001074                ' MODIFICATO 02/11/2019
            txtDB001075.Text = DB001075                ' MODIFICATO 02/11/2019

            txtDB001081.Text = DB001081                ' MODIFICATO 02/11/2019
            txtDB001082.Text = DB001082                ' MODIFICATO 02/11/2019
            txtDB001083.Text = DB001083                ' MODIFICATO 02/11/2019
            txtDB001084.Text = DB001084                ' MODIFICATO 02/11/2019
            txtDB001085.Text = DB001085                ' MODIFICATO 02/11/2019

            txtDB001091.Text = DB001091                ' MODIFICATO 02/11/2019
            txtDB001092.Text = DB001092                ' MODIFICATO 02/11/2019
            txtDB001093.Text = DB001093                ' MODIFICATO 02/11/2019
            txtDB001094.Text = DB001094                ' MODIFICATO 02/11/2019

            txtDB001101.Text = DB001101                ' MODIFICATO 02/11/2019
            txtDB001102.Text = DB001102                ' MODIFICATO 02/11/2019

            txtDB001111.Text = DB001111                ' MODIFICATO 02/11/2019
            txtDB001112.Text = DB001112                ' MODIFICATO 02/11/2019

            txtDB001121.Text = DB001121                ' MODIFICATO 02/11/2019
            txtDB001122.Text = DB001122                ' MODIFICATO 02/11/2019
            ' DB001121 to DB001128 and DB001321 to DB001328 share the same shape: two text boxes,
            ' a checkbox, four text boxes and a closing checkbox. The checkboxes at 123, 128, 323
            ' and 328 all use the ordinary Checked conversion.
            chkDB001123.Checked = DB001123             ' MODIFICATO 02/11/2019
            txtDB001124.Text = DB001124                ' MODIFICATO 02/11/2019
            txtDB001125.Text = DB001125                ' MODIFICATO 02/11/2019
            txtDB001126.Text = DB001126                ' MODIFICATO 02/11/2019
            txtDB001127.Text = DB001127                ' MODIFICATO 19/10/2020
            chkDB001128.Checked = DB001128             ' MODIFICATO 02/11/2019

            txtDB001131.Text = DB001131                ' MODIFICATO 02/11/2019
            txtDB001132.Text = DB001132                ' MODIFICATO 02/11/2019
            txtDB001133.Text = DB001133                ' MODIFICATO 02/11/2019

            txtDB001141.Text = DB001141                ' MODIFICATO 28/10/2019
            txtDB001142.Text = DB001142                ' MODIFICATO 28/10/2019
            txtDB001143.Text = DB001143                ' MODIFICATO 28/10/2019

            txtDB001151.Text = DB001151                ' MODIFICATO 02/11/2019
            txtDB001152.Text = DB001152                ' MODIFICATO 02/11/2019
            txtDB001153.Text = DB001153                ' MODIFICATO 02/11/2019

            txtDB001161.Text = DB001161                ' MODIFICATO 02/11/2019
            txtDB001162.Text = DB001162                ' MODIFICATO 02/11/2019
            txtDB001163.Text = DB001163                ' MODIFICATO 02/11/2019
            txtDB001164.Text = DB001164                ' MODIFICATO 19/10/2020
            txtDB001165.Text = DB001165                ' MODIFICATO 19/10/2020
            txtDB001166.Text = DB001166                ' MODIFICATO 19/10/2020

            txtDB001261.Text = DB001261                ' MODIFICATO 02/11/2019
            txtDB001262.Text = DB001262                ' MODIFICATO 02/11/2019
            txtDB001263.Text = DB001263                ' MODIFICATO 28/10/2019
            txtDB001264.Text = DB001264                ' MODIFICATO 19/10/2020

            txtDB001271.Text = DB001271                ' MODIFICATO 28/10/2019
            txtDB001272.Text = DB001272                ' MODIFICATO 28/10/2019
            txtDB001273.Text = DB001273                ' MODIFICATO 28/10/2019
            txtDB001274.Text = DB001274                ' MODIFICATO 28/10/2019
            txtDB001275.Text = DB001275                ' MODIFICATO 02/11/2019

            txtDB001281.Text = DB001281                ' MODIFICATO 02/11/2019
            txtDB001282.Text = DB001282                ' MODIFICATO 28/10/2019
            txtDB001283.Text = DB001283                ' MODIFICATO 28/10/2019
            txtDB001284.Text = DB001284                ' MODIFICATO 02/11/2019
            txtDB001285.Text = DB001285                ' MODIFICATO 02/11/2019

            txtDB001291.Text = DB001291                ' MODIFICATO 02/11/2019
            txtDB001292.Text = DB001292                ' MODIFICATO 02/11/2019
            txtDB001293.Text = DB001293                ' MODIFICATO 02/11/2019
            txtDB001294.Text = DB001294                ' MODIFICATO 02/11/2019

            txtDB001301.Text = DB001301                ' MODIFICATO 28/10/2019
            txtDB001302.Text = DB001302                ' MODIFICATO 28/10/2019

            txtDB001311.Text = DB001311                ' MODIFICATO 28/10/2019
            txtDB001312.Text = DB001312                ' MODIFICATO 28/10/2019

            txtDB001321.Text = DB001321                ' MODIFICATO 28/10/2019
            txtDB001322.Text = DB001322                ' MODIFICATO 28/10/2019
            ' chkDB001323 mirrors chkDB001123 in the 1121 group above and is filled the same way.
            chkDB001323.Checked = DB001323             ' MODIFICATO 28/10/2019
            txtDB001324.Text = DB001324                ' MODIFICATO 02/11/2019
            txtDB001325.Text = DB001325                ' MODIFICATO 02/11/2019
            txtDB001326.Text = DB001326                ' MODIFICATO 02/11/2019
            txtDB001327.Text = DB001327                ' MODIFICATO 19/10/2020
            chkDB001328.Checked = DB001328             ' MODIFICATO 02/11/2019

            txtDB001331.Text = DB001331                ' MODIFICATO 02/11/2019
            txtDB001332.Text = DB001332                ' MODIFICATO 02/11/2019
            txtDB001333.Text = DB001333                ' MODIFICATO 02/11/2019

            ' From here to DB001352 the fields come in six combo-and-text pairs, from 341/342 up
            ' to 351/352. Each combo gets the zero-to-blank rule, and the text box after it is
            ' copied as is. Traced: DB001341 = 0 and DB001342 = 150 give an empty combo beside a
            ' text box showing "150".
            If DB001341 = 0 Then cmbDB001341.Text = "" Else cmbDB001341.Text = DB001341   ' MODIFICATO 29/10/2019
            txtDB001342.Text = DB001342                ' MODIFICATO 02/11/2019

            If DB001343 = 0 Then cmbDB001343.Text = "" Else cmbDB001343.Text = DB001343   ' MODIFICATO 29/10/2019
            txtDB001344.Text = DB001344                ' MODIFICATO 02/11/2019

            ' This is the third of those pairs. A zero in DB001345 clears cmbDB001345 whatever
            ' value txtDB001346 receives next.
            If DB001345 = 0 Then cmbDB001345.Text = "" Else cmbDB001345.Text = DB001345   ' MODIFICATO 31/12/2022
            txtDB001346.Text = DB001346                ' MODIFICATO 02/11/2019

            If DB001347 = 0 Then cmbDB001347.Text = "" Else cmbDB001347.Text = DB001347   ' MODIFICATO 19/11/2019
            txtDB001348.Text = DB001348                ' MODIFICATO 02/11/2019

            If DB001349 = 0 Then cmbDB001349.Text = "" Else cmbDB001349.Text = DB001349   ' MODIFICATO 19/11/2019
            txtDB001350.Text = DB001350                ' MODIFICATO 02/11/2019

            If DB001351 = 0 Then cmbDB001351.Text = "" Else cmbDB001351.Text = DB001351   ' MODIFICATO 19/11/2019
            txtDB001352.Text = DB001352                ' MODIFICATO 19/11/2019

            txtDB001361.Text = DB001361                ' MODIFICATO 28/10/2019
            txtDB001362.Text = DB001362                ' MODIFICATO 02/11/2019

            txtDB001367.Text = DB001367                ' MODIFICATO 28/10/2019
            txtDB001369.Text = DB001369                ' MODIFICATO 02/11/2019
            txtDB001370.Text = DB001370                ' MODIFICATO 02/11/2019
            txtDB001371.Text = DB001371                ' MODIFICATO 02/11/2019
            txtDB001372.Text = DB001372                ' MODIFICATO 02/11/2019
            txtDB001373.Text = DB001373                ' MODIFICATO 02/11/2019
            txtDB001374.Text = DB001374                ' MODIFICATO 02/11/2019
            txtDB001375.Text = DB001375                ' MODIFICATO 02/11/2019
            txtDB001376.Text = DB001376                ' MODIFICATO 02/11/2019

            ' cmbDB001377 takes its variable through EditValue directly, with no zero test, in the
            ' middle of an otherwise text-only run.
            cmbDB001377.EditValue = DB001377           ' MODIFICATO 02/11/2019

            txtDB001378.Text = DB001378                ' MODIFICATO 02/11/2019
            txtDB001379.Text = DB001379                ' MODIFICATO 02/11/2019

            txtDB001380.Text = DB001380                ' MODIFICATO 02/11/2019
            txtDB001381.Text = DB001381                ' MODIFICATO 02/11/2019
            txtDB001382.Text = DB001382                ' MODIFICATO 02/11/2019
            txtDB001383.Text = DB001383                ' MODIFICATO 02/11/2019
            txtDB001384.Text = DB001384                ' MODIFICATO 02/11/2019
            txtDB001385.Text = DB001385                ' MODIFICATO 02/11/2019

            ' cmbDB001390 is a single zero-tested combo between two runs of text boxes.
            If DB001390 = 0 Then cmbDB001390.Text = "" Else cmbDB001390.Text = DB001390   ' MODIFICATO 02/11/2019

            txtDB001391.Text = DB001391                ' MODIFICATO 02/11/2019
            txtDB001392.Text = DB001392                ' MODIFICATO 02/11/2019
            txtDB001393.Text = DB001393                ' MODIFICATO 02/11/2019
            txtDB001394.Text = DB001394                ' MODIFICATO 02/11/2019

            ' cmbDB001397 follows the same zero-to-blank rule as cmbDB001390.
            If DB001397 = 0 Then cmbDB001397.Text = "" Else cmbDB001397.Text = DB001397   ' MODIFICATO 02/11/2019

            txtDB001398.Text = DB001398                ' MODIFICATO 02/11/2019
            txtDB001399.Text = DB001399                ' MODIFICATO 02/11/2019
            txtDB001400.Text = DB001400                ' MODIFICATO 02/11/2019
            ' txtDB001395 is written after DB001400 rather than in suffix order. Each of these
            ' lines writes its own control from its own variable.
            txtDB001395.Text = DB001395                ' MODIFICATO 02/11/2019

            txtDB001403.Text = DB001403                ' MODIFICATO 02/11/2019

            ' cmbDB001411 is another zero-tested combo. It opens the run of text boxes from
            ' DB001412 to DB001427.
            If DB001411 = 0 Then cmbDB001411.Text = "" Else cmbDB001411.Text = DB001411   ' MODIFICATO 02/11/2019

            txtDB001412.Text = DB001412                ' MODIFICATO 02/11/2019
            txtDB001413.Text = DB001413                ' MODIFICATO 02/11/2019
            txtDB001415.Text = DB001415                ' MODIFICATO 02/11/2019
            txtDB001416.Text = DB001416                ' MODIFICATO 19/10/2020
            txtDB001417.Text = DB001417                ' MODIFICATO 19/10/2020
            txtDB001418.Text = DB001418                ' MODIFICATO 19/10/2020
            txtDB001419.Text = DB001419                ' MODIFICATO 19/10/2020
            txtDB001420.Text = DB001420                ' MODIFICATO 19/10/2020
            txtDB001421.Text = DB001421                ' MODIFICATO 27/01/2021
            txtDB001422.Text = DB001422                ' MODIFICATO 27/01/2021
            txtDB001423.Text = DB001423                ' MODIFICATO 01/02/2021
            txtDB001424.Text = DB001424                ' MODIFICATO 01/02/2021
            txtDB001425.Text = DB001425                ' MODIFICATO 01/02/2021
            txtDB001426.Text = DB001426                ' MODIFICATO 17/02/2021
            txtDB001427.Text = DB001427                ' MODIFICATO 17/02/2021

            txtDB001431.Text = DB001431                ' MODIFICATO 02/11/2019

            ' Three more combo-and-text pairs follow (432/433, 434/435 and 436/437), each with the
            ' zero-to-blank rule on the combo.
            If DB001432 = 0 Then cmbDB001432.Text = "" Else cmbDB001432.Text = DB001432   ' MODIFICATO 02/11/2019
            txtDB001433.Text = DB001433                ' MODIFICATO 02/11/2019

            If DB001434 = 0 Then cmbDB001434.Text = "" Else cmbDB001434.Text = DB001434   ' MODIFICATO 02/11/2019
            txtDB001435.Text = DB001435                ' MODIFICATO 02/11/2019

            If DB001436 = 0 Then cmbDB001436.Text = "" Else cmbDB001436.Text = DB001436   ' MODIFICATO 02/11/2019
            txtDB001437.Text = DB001437                ' MODIFICATO 02/11/2019

            txtDB001438.Text = DB001438                ' MODIFICATO 28/10/2019
            txtDB001439.Text = DB001439                ' MODIFICATO 28/10/2019
            txtDB001440.Text = DB001440                ' MODIFICATO 28/10/2019
            txtDB001441.Text = DB001441                ' MODIFICATO 02/11/2019
            txtDB001442.Text = DB001442                ' MODIFICATO 02/11/2019
            txtDB001443.Text = DB001443                ' MODIFICATO 02/11/2019
            ' chkDB001444 closes the run that starts at DB001438 and uses the ordinary Checked
            ' conversion.
            chkDB001444.Checked = DB001444             ' MODIFICATO 02/11/2019

            txtDB001455.Text = DB001455                ' MODIFICATO 28/10/2019
            txtDB001456.Text = DB001456                ' MODIFICATO 28/10/2019
            txtDB001457.Text = DB001457                ' MODIFICATO 28/10/2019
            txtDB001458.Text = DB001458                ' MODIFICATO 28/10/2019
            txtDB001459.Text = DB001459                ' MODIFICATO 02/11/2019

            txtDB001461.Text = DB001461                ' MODIFICATO 02/11/2019

            ' Two zero-tested combos, at 462 and 464, each lead into text boxes. The run from 465
            ' to 471 ends with the checkbox chkDB001472.
            If DB001462 = 0 Then cmbDB001462.Text = "" Else cmbDB001462.Text = DB001462   ' MODIFICATO 02/11/2019
            txtDB001463.Text = DB001463                ' MODIFICATO 02/11/2019

            If DB001464 = 0 Then cmbDB001464.Text = "" Else cmbDB001464.Text = DB001464   ' MODIFICATO 02/11/2019
            txtDB001465.Text = DB001465                ' MODIFICATO 28/10/2019
            txtDB001466.Text = DB001466                ' MODIFICATO 02/11/2019
            txtDB001467.Text = DB001467                ' MODIFICATO 02/11/2019
            txtDB001468.Text = DB001468                ' MODIFICATO 02/11/2019
            txtDB001469.Text = DB001469                ' MODIFICATO 28/10/2019
            txtDB001470.Text = DB001470                ' MODIFICATO 28/10/2019
            txtDB001471.Text = DB001471                ' MODIFICATO 02/11/2019
            chkDB001472.Checked = DB001472             ' MODIFICATO 02/11/2019

            ' cmbDB001473 takes its variable through EditValue with no zero test, between the
            ' checkbox above and the text boxes below.
            cmbDB001473.EditValue = DB001473           ' MODIFICATO 02/11/2019

            txtDB001474.Text = DB001474                ' MODIFICATO 02/11/2019
            txtDB001475.Text = DB001475                ' MODIFICATO 02/11/2019
            txtDB001476.Text = DB001476                ' MODIFICATO 02/11/2019
            txtDB001477.Text = DB001477                ' MODIFICATO 02/11/2019
            txtDB001478.Text = DB001478                ' MODIFICATO 02/11/2019
            txtDB001479.Text = DB001479                ' MODIFICATO 02/11/2019
            txtDB001481.Text = DB001481                ' MODIFICATO 02/11/2019
            txtDB001482.Text = DB001482                ' MODIFICATO 02/11/2019
            txtDB001483.Text = DB001483                ' MODIFICATO 02/11/2019

            ' cmbDB001484 has the zero test and is followed by its text box. cmbDB001486 then goes
            ' back to EditValue with no test.
            If DB001484 = 0 Then cmbDB001484.Text = "" Else cmbDB001484.Text = DB001484  ' MODIFICATO 29/10/2019
            txtDB001485.Text = DB001485   ' MODIFICATO 29/10/2019

            cmbDB001486.EditValue = DB001486           ' MODIFICATO 02/11/2019

            txtDB001487.Text = DB001487   ' MODIFICATO 22/06/2021
            txtDB001488.Text = DB001488   ' MODIFICATO 22/06/2021
            ' Suffixes with a letter in place of a digit, such as DB001A89 and DB001B89, are
            ' distinct variables, each with its own control, and are filled exactly like the
            ' numeric ones.
            txtDB001A89.Text = DB001A89   ' MODIFICATO 01/02/2021
            txtDB001B89.Text = DB001B89   ' MODIFICATO 01/02/2021
            txtDB001490.Text = DB001490   ' MODIFICATO 01/02/2021

            ' DB001491 to DB001500 are five pairs of text boxes that are separated only by blank
            ' lines.
            txtDB001491.Text = DB001491                ' MODIFICATO 02/11/2019
            txtDB001492.Text = DB001492                ' MODIFICATO 02/11/2019

            txtDB001493.Text = DB001493                ' MODIFICATO 02/11/2019
            txtDB001494.Text = DB001494                ' MODIFICATO 02/11/2019

            txtDB001495.Text = DB001495                ' MODIFICATO 02/11/2019
            txtDB001496.Text = DB001496                ' MODIFICATO 02/11/2019

            txtDB001497.Text = DB001497                ' MODIFICATO 02/11/2019
            txtDB001498.Text = DB001498                ' MODIFICATO 02/11/2019

            txtDB001499.Text = DB001499                ' MODIFICATO 02/11/2019
            txtDB001500.Text = DB001500                ' MODIFICATO 02/11/2019

            txtDB001501.Text = DB001501                ' MODIFICATO 28/01/2020

            txtDB001511.Text = DB001511                ' MODIFICATO 02/11/2019
            txtDB001512.Text = DB001512                ' MODIFICATO 02/11/2019
            txtDB001513.Text = DB001513                ' MODIFICATO 02/11/2019
            txtDB001514.Text = DB001514                ' MODIFICATO 02/11/2019
            txtDB001515.Text = DB001515                ' MODIFICATO 02/11/2019
            txtDB001516.Text = DB001516                ' MODIFICATO 02/11/2019

            txtDB001519.Text = DB001519                ' MODIFICATO 02/11/2019
            txtDB001520.Text = DB001520                ' MODIFICATO 02/11/2019
            txtDB001521.Text = DB001521                ' MODIFICATO 02/11/2019
            txtDB001522.Text = DB001522                ' MODIFICATO 02/11/2019
            txtDB001523.Text = DB001523                ' MODIFICATO 02/11/2019
            txtDB001524.Text = DB001524                ' MODIFICATO 02/11/2019
            txtDB001525.Text = DB001525                ' MODIFICATO 02/11/2019
            txtDB001526.Text = DB001526                ' MODIFICATO 02/11/2019

            txtDB001531.Text = DB001531                ' MODIFICATO 02/11/2019
            txtDB001532.Text = DB001532                ' MODIFICATO 02/11/2019
            txtDB001533.Text = DB001533                ' MODIFICATO 02/11/2019
            txtDB001534.Text = DB001534                ' MODIFICATO 02/11/2019
            txtDB001535.Text = DB001535                ' MODIFICATO 02/11/2019
            txtDB001536.Text = DB001536                ' MODIFICATO 02/11/2019

            ' cmbDB001537 is zero-tested and pairs with the text box DB001538.
            If DB001537 = 0 Then cmbDB001537.Text = "" Else cmbDB001537.Text = DB001537   ' MODIFICATO 03/02/2020
            txtDB001538.Text = DB001538                ' MODIFICATO 02/11/2019

            txtDB001539.Text = DB001539                ' MODIFICATO 02/11/2019
            txtDB001540.Text = DB001540                ' MODIFICATO 28/10/2019
            txtDB001541.Text = DB001541                ' MODIFICATO 28/10/2019
            txtDB001542.Text = DB001542                ' MODIFICATO 28/10/2019
            txtDB001543.Text = DB001543                ' MODIFICATO 28/10/2019
            txtDB001544.Text = DB001544                ' MODIFICATO 02/11/2019
            txtDB001545.Text = DB001545                ' MODIFICATO 02/11/2019
            txtDB001546.Text = DB001546                ' MODIFICATO 02/11/2019
            txtDB001547.Text = DB001547                ' MODIFICATO 02/11/2019
            txtDB001548.Text = DB001548                ' MODIFICATO 02/11/2019
            txtDB001549.Text = DB001549                ' MODIFICATO 02/11/2019
            txtDB001550.Text = DB001550                ' MODIFICATO 02/11/2019

            ' The combos at 551 and 553 each pair with a text box and follow the same
            ' zero-to-blank rule.
            If DB001551 = 0 Then cmbDB001551.Text = "" Else cmbDB001551.Text = DB001551   ' MODIFICATO 28/10/2019
            txtDB001552.Text = DB001552                ' MODIFICATO 02/11/2019

            If DB001553 = 0 Then cmbDB001553.Text = "" Else cmbDB001553.Text = DB001553   ' MODIFICATO 28/10/2019
            txtDB001554.Text = DB001554                ' MODIFICATO 02/11/2019

            txtDB001561.Text = DB001561                ' MODIFICATO 02/11/2019
            txtDB001562.Text = DB001562                ' MODIFICATO 02/11/2019
            txtDB001563.Text = DB001563                ' MODIFICATO 02/11/2019
            txtDB001564.Text = DB001564                ' MODIFICATO 02/11/2019
            txtDB001565.Text = DB001565                ' MODIFICATO 02/11/2019
            txtDB001566.Text = DB001566                ' MODIFICATO 02/11/2019

            ' cmbDB001571 opens a run of thirteen fields ending at DB001583: one zero-tested combo
            ' followed by twelve text boxes.
            If DB001571 = 0 Then cmbDB001571.Text = "" Else cmbDB001571.Text = DB001571   ' MODIFICATO 31/01/2020
            txtDB001572.Text = DB001572                ' MODIFICATO 02/11/2019
            txtDB001573.Text = DB001573                ' MODIFICATO 02/11/2019
            txtDB001574.Text = DB001574                ' MODIFICATO 02/11/2019
            txtDB001575.Text = DB001575                ' MODIFICATO 28/01/2020
            txtDB001576.Text = DB001576                ' MODIFICATO 28/01/2020
            txtDB001577.Text = DB001577                ' MODIFICATO 28/01/2020
            txtDB001578.Text = DB001578                ' MODIFICATO 28/01/2020
            txtDB001579.Text = DB001579                ' MODIFICATO 28/01/2020
            txtDB001580.Text = DB001580                ' MODIFICATO 28/01/2020
            txtDB001581.Text = DB001581                ' MODIFICATO 28/01/2020
            txtDB001582.Text = DB001582                ' MODIFICATO 28/01/2020
            txtDB001583.Text = DB001583                ' MODIFICATO 28/01/2020

            ' cmbDB001591 opens a matching run ending at DB001603. It has the same shape as the
            ' 571 run: one zero-tested combo followed by twelve text boxes.
            If DB001591 = 0 Then cmbDB001591.Text = "" Else cmbDB001591.Text = DB001591   ' MODIFICATO 03/02/2020
            txtDB001592.Text = DB001592                ' MODIFICATO 28/01/2020
            txtDB001593.Text = DB001593                ' MODIFICATO 28/01/2020
            txtDB001594.Text = DB001594                ' MODIFICATO 28/01/2020
            txtDB001595.Text = DB001595                ' MODIFICATO 28/01/2020
            txtDB001596.Text = DB001596                ' MODIFICATO 28/01/2020
            txtDB001597.Text = DB001597                ' MODIFICATO 28/01/2020
            txtDB001598.Text = DB001598                ' MODIFICATO 28/01/2020
            txtDB001599.Text = DB001599                ' MODIFICATO 28/01/2020
            txtDB001600.Text = DB001600                ' MODIFICATO 28/01/2020
            txtDB001601.Text = DB001601                ' MODIFICATO 28/01/2020
            txtDB001602.Text = DB001602                ' MODIFICATO 28/01/2020
            txtDB001603.Text = DB001603                ' MODIFICATO 02/11/2019

            ' DB001611 to DB001620 carry no trailing comments but are filled the same way: three
            ' text boxes, a zero-tested combo at 614, then six text boxes.
            txtDB001611.Text = DB001611
            txtDB001612.Text = DB001612
            txtDB001613.Text = DB001613

            ' A zero in DB001614 leaves cmbDB001614 blank, just as for the other Text-filled
            ' combos.
            If DB001614 = 0 Then cmbDB001614.Text = "" Else cmbDB001614.Text = DB001614

            txtDB001615.Text = DB001615
            txtDB001616.Text = DB001616
            txtDB001617.Text = DB001617
            txtDB001618.Text = DB001618
            txtDB001619.Text = DB001619
            txtDB001620.Text = DB001620

            txtDB001631.Text = DB001631                ' MODIFICATO 02/11/2019
            txtDB001632.Text = DB001632                ' MODIFICATO 02/11/2019

            ' DB001651 to DB001663 are thirteen text boxes in a row, copied as is.
            txtDB001651.Text = DB001651                ' MODIFICATO 02/11/2019
            txtDB001652.Text = DB001652                ' MODIFICATO 02/11/2019
            txtDB001653.Text = DB001653                ' MODIFICATO 02/11/2019
            txtDB001654.Text = DB001654                ' MODIFICATO 02/11/2019
            txtDB001655.Text = DB001655                ' MODIFICATO 02/11/2019
            txtDB001656.Text = DB001656                ' MODIFICATO 19/10/2020
            txtDB001657.Text = DB001657                ' MODIFICATO 19/10/2020
            txtDB001658.Text = DB001658                ' MODIFICATO 19/10/2020
            txtDB001659.Text = DB001659                ' MODIFICATO 02/11/2019
            txtDB001660.Text = DB001660                ' MODIFICATO 02/11/2019
            txtDB001661.Text = DB001661                ' MODIFICATO 02/11/2019
            txtDB001662.Text = DB001662                ' MODIFICATO 02/11/2019
            txtDB001663.Text = DB001663                ' MODIFICATO 19/10/2020

            txtDB001681.Text = DB001681                ' MODIFICATO 28/10/2019
            ' chkDB001682 and chkDB001683 are the last checkboxes of the DB001 series before the
            ' DB60x groups. Both use the ordinary Checked conversion.
            chkDB001682.Checked = DB001682             ' MODIFICATO 19/10/2020
            chkDB001683.Checked = DB001683             ' MODIFICATO 02/11/2019

            ' DB601001 starts a short group of three fields: a checkbox, a text box at 004 and a
            ' control at 005 with the ud prefix, whose Text is set directly like a text box.
            chkDB601001.Checked = DB601001         ' MODIFICATO 02/02/2021
            txtDB601004.Text = DB601004         ' MODIFICATO 02/02/2021
            udDB601005.Text = DB601005         ' MODIFICATO 02/02/2021

            ' DB602 to DB609 are eight groups with the same seven fields. These are a combo at 001
            ' set through EditValue, a text box at 004, the ud control at 005 set through Text, a
            ' text box at A07, the B07 checkbox, a checkbox at 008 and the ud control at 010 set
            ' through Text.
            cmbDB602001.EditValue = DB602001           ' MODIFICATO 02/11/2019

            txtDB602004.Text = DB602004                ' MODIFICATO 02/11/2019
            udDB602005.Text = DB602005                ' MODIFICATO 02/11/2019
            txtDB602A07.Text = DB602A07                 ' MODIFICATO 02/11/2019

            ' DB602B07 is compared with the literal "C" instead of being converted like the other
            ' checkboxes. Only that value checks chkDB602B07, and any other value leaves it
            ' unchecked, including one that would convert to True. Both branches assign Checked,
            ' so the box never keeps a state from before this call.
            If DB602B07 = "C" Then
                chkDB602B07.Checked = True
            Else
                chkDB602B07.Checked = False
            End If

            ' chkDB602008 goes back to the ordinary Checked conversion, and udDB602010 gets its
            ' variable as text.
            chkDB602008.Checked = DB602008             ' MODIFICATO 02/11/2019
            udDB602010.Text = DB602010            ' MODIFICATO 02/11/2019

            ' Group 603 has the same seven fields as group 602, in the same order.
            cmbDB603001.EditValue = DB603001           ' MODIFICATO 02/11/2019

            txtDB603004.Text = DB603004                ' MODIFICATO 02/11/2019
            udDB603005.Text = DB603005                ' MODIFICATO 02/11/2019
            txtDB603A07.Text = DB603A07                 ' MODIFICATO 02/11/2019

            ' The B07 checkbox of group 603 uses the same "C" test: only DB603B07 = "C" checks it.
            If DB603B07 = "C" Then
                chkDB603B07.Checked = True
            Else
                chkDB603B07.Checked = False
            End If

            chkDB603008.Checked = DB603008             ' MODIFICATO 02/11/2019
            udDB603010.Text = DB603010            ' MODIFICATO 02/11/2019

            ' Group 604 repeats the same layout: EditValue combo, text box, ud control, A07 text
            ' box, "C"-tested B07 checkbox, checkbox and ud control.
            cmbDB604001.EditValue = DB604001           ' MODIFICATO 02/11/2019

            txtDB604004.Text = DB604004                ' MODIFICATO 02/11/2019
            udDB604005.Text = DB604005                ' MODIFICATO 02/11/2019
            txtDB604A07.Text = DB604A07                 ' MODIFICATO 02/11/2019

            If DB604B07 = "C" Then
                chkDB604B07.Checked = True
            Else
                chkDB604B07.Checked = False
            End If

            chkDB604008.Checked = DB604008             ' MODIFICATO 02/11/2019
            udDB604010.Text = DB604010            ' MODIFICATO 02/11/2019

            ' Group 605 has the same layout as group 604, with its own "C" test on DB605B07.
            cmbDB605001.EditValue = DB605001           ' MODIFICATO 02/11/2019

            txtDB605004.Text = DB605004                ' MODIFICATO 02/11/2019
            udDB605005.Text = DB605005                ' MODIFICATO 02/11/2019
            txtDB605A07.Text = DB605A07                 ' MODIFICATO 02/11/2019

            If DB605B07 = "C" Then
                chkDB605B07.Checked = True
            Else
                chkDB605B07.Checked = False
            End If

            chkDB605008.Checked = DB605008             ' MODIFICATO 02/11/2019
            udDB605010.Text = DB605010            ' MODIFICATO 02/11/2019

            ' Group 606 has the same layout, and its B07 checkbox is again set only by the value
            ' "C".
            cmbDB606001.EditValue = DB606001           ' MODIFICATO 02/11/2019

            txtDB606004.Text = DB606004                ' MODIFICATO 02/11/2019
            udDB606005.Text = DB606005                ' MODIFICATO 02/11/2019
            txtDB606A07.Text = DB606A07                 ' MODIFICATO 02/11/2019

            If DB606B07 = "C" Then
                chkDB606B07.Checked = True
            Else
                chkDB606B07.Checked = False
            End If

            chkDB606008.Checked = DB606008             ' MODIFICATO 02/11/2019
            udDB606010.Text = DB606010            ' MODIFICATO 02/11/2019

            ' Group 607 has the same layout as the groups above it.
            cmbDB607001.EditValue = DB607001           ' MODIFICATO 02/11/2019

            txtDB607004.Text = DB607004                ' MODIFICATO 02/11/2019
            udDB607005.Text = DB607005                ' MODIFICATO 02/11/2019
            txtDB607A07.Text = DB607A07                 ' MODIFICATO 02/11/2019

            If DB607B07 = "C" Then
                chkDB607B07.Checked = True
            Else
                chkDB607B07.Checked = False
            End If

            chkDB607008.Checked = DB607008             ' MODIFICATO 02/11/2019
            udDB607010.Text = DB607010            ' MODIFICATO 02/11/2019

            ' Group 608 has the same layout as the groups above it.
            cmbDB608001.EditValue = DB608001           ' MODIFICATO 02/11/2019

            txtDB608004.Text = DB608004                ' MODIFICATO 02/11/2019
            udDB608005.Text = DB608005                ' MODIFICATO 02/11/2019
            txtDB608A07.Text = DB608A07                 ' MODIFICATO 02/11/2019

            If DB608B07 = "C" Then
                chkDB608B07.Checked = True
            Else
                chkDB608B07.Checked = False
            End If

            chkDB608008.Checked = DB608008             ' MODIFICATO 02/11/2019
            udDB608010.Text = DB608010            ' MODIFICATO 02/11/2019

            ' Group 609 is the last of the eight groups. After it, the DB001 fields resume at 701.
            cmbDB609001.EditValue = DB609001           ' MODIFICATO 02/11/2019

            txtDB609004.Text = DB609004                ' MODIFICATO 02/11/2019
            udDB609005.Text = DB609005                ' MODIFICATO 02/11/2019
            txtDB609A07.Text = DB609A07                 ' MODIFICATO 02/11/2019

            If DB609B07 = "C" Then
                chkDB609B07.Checked = True
            Else
                chkDB609B07.Checked = False
            End If

            chkDB609008.Checked = DB609008             ' MODIFICATO 02/11/2019
            udDB609010.Text = DB609010            ' MODIFICATO 02/11/2019

            ' DB001701 to DB001713 form a text box followed by two halves with the same shape. The
            ' halves run from 702 to 706 and from 709 to 713, and each is two zero-tested combos,
            ' two text boxes and a checkbox.
            txtDB001701.Text = DB001701                ' MODIFICATO 02/11/2019

            ' cmbDB001702 and cmbDB001703 each apply the zero-to-blank rule on their own, so
            ' either one can be blank while the other shows a value.
            If DB001702 = 0 Then cmbDB001702.Text = "" Else cmbDB001702.Text = DB001702   ' MODIFICATO 02/11/2019
            If DB001703 = 0 Then cmbDB001703.Text = "" Else cmbDB001703.Text = DB001703   ' MODIFICATO 02/11/2019

            txtDB001704.Text = DB001704                ' MODIFICATO 02/11/2019
            txtDB001705.Text = DB001705                ' MODIFICATO 02/11/2019

            chkDB001706.Checked = DB001706             ' MODIFICATO 02/11/2019

            txtDB001707.Text = DB001707                ' MODIFICATO 02/11/2019
            txtDB001708.Text = DB001708                ' MODIFICATO 02/11/2019

            ' In the second half, cmbDB001709 and cmbDB001710 apply the same zero test as 702 and
            ' 703.
            If DB001709 = 0 Then cmbDB001709.Text = "" Else cmbDB001709.Text = DB001709   ' MODIFICATO 02/11/2019
            If DB001710 = 0 Then cmbDB001710.Text = "" Else cmbDB001710.Text = DB001710   ' MODIFICATO 02/11/2019

            txtDB001711.Text = DB001711                ' MODIFICATO 02/11/2019
            txtDB001712.Text = DB001712                ' MODIFICATO 02/11/2019

            chkDB001713.Checked = DB001713             ' MODIFICATO 02/11/2019

            ' Three combo-and-text pairs follow (741/742, 743/744 and 745/746), each combo with
            ' the zero test.
            If DB001741 = 0 Then cmbDB001741.Text = "" Else cmbDB001741.Text = DB001741   ' MODIFICATO 19/11/2019
            txtDB001742.Text = DB001742                ' MODIFICATO 02/11/2019

            If DB001743 = 0 Then cmbDB001743.Text = "" Else cmbDB001743.Text = DB001743   ' MODIFICATO 19/11/2019
            txtDB001744.Text = DB001744                ' MODIFICATO 02/11/2019

            If DB001745 = 0 Then cmbDB001745.Text = "" Else cmbDB001745.Text = DB001745   ' MODIFICATO 19/11/2019
            txtDB001746.Text = DB001746                ' MODIFICATO 02/11/2019

            ' Three runs of text boxes end the DB001 fields: 761 to 766, 771 to 775 and 781 to
            ' 786.
            txtDB001761.Text = DB001761                ' MODIFICATO 02/11/2019
            txtDB001762.Text = DB001762                ' MODIFICATO 19/10/2020
            txtDB001763.Text = DB001763                ' MODIFICATO 02/11/2019
            txtDB001764.Text = DB001764                ' MODIFICATO 19/10/2020
            txtDB001765.Text = DB001765                ' MODIFICATO 02/11/2019
            txtDB001766.Text = DB001766                ' MODIFICATO 19/10/2020

            txtDB001771.Text = DB001771                ' MODIFICATO 02/11/2019
            txtDB001772.Text = DB001772                ' MODIFICATO 19/10/2020
            txtDB001773.Text = DB001773                ' MODIFICATO 02/11/2019
            txtDB001774.Text = DB001774                ' MODIFICATO 19/10/2020
            txtDB001775.Text = DB001775                ' MODIFICATO 02/11/2019

            txtDB001781.Text = DB001781                ' MODIFICATO 02/11/2019
            txtDB001782.Text = DB001782                ' MODIFICATO 19/10/2020
            txtDB001783.Text = DB001783                ' MODIFICATO 02/11/2019
            txtDB001784.Text = DB001784                ' MODIFICATO 19/10/2020
            txtDB001785.Text = DB001785                ' MODIFICATO 02/11/2019
            txtDB001786.Text = DB001786                ' MODIFICATO 02/11/2019

            ' *** SEZIONE I ***
            txtDC001001.Text = DC001001                ' MODIFICATO 03/02/2020

            chkDC001002.Checked = DC001002             ' MODIFICATO 02/11/2019
            chkDC001003.Checked = DC001003             ' MODIFICATO 02/11/2019

            txtDC001004.Text = DC001004                ' MODIFICATO 02/11/2019
            txtDC001005.Text = DC001005                ' MODIFICATO 02/11/2019
            txtDC001006.Text = DC001006                ' MODIFICATO 02/11/2019

            chkDC001007.Checked = DC001007             ' MODIFICATO 02/11/2019

            ' gestione check con variabile disabilitata

            Dim V(12) As String                         ' DICHIARAZIONE VETTORE DI CARATTERI

            ' V, declared just above with an upper bound of 12, has slots 0 to 12, of which only 1
            ' to 12 are used. It exists only inside the G block and is reused for all seven
            ' splits. The trimmed value is written back into DC001008 itself, so any later reader
            ' of that variable sees it without leading or trailing spaces. Trimming first also
            ' stops a leading space from shifting every character one checkbox to the right.
            DC001008 = Trim(DC001008)

            For I = 1 To 12                             ' SCOMPONE DC001008 E LO ASSEGNA ALLE VARIABILI V1 V2 V3 ... V11 V12
                V(I) = Mid(DC001008, I, 1)              ' QUESTA PARTE CONTINUA A FUNZIONARE ANCHE CON I CODICI ATTIVITA ALFANUMERICI
            Next

            ' Only the exact character "1" checks a box. "0", a letter or an empty slot all clear
            ' it, and all twelve boxes are assigned, so none keeps an earlier state. With the
            ' "101" example, boxes 1 and 3 end up checked and boxes 2 and 4 to 12 unchecked. The
            ' position in the string, not the value, selects which checkbox is set.
            If V(1) = "1" Then chkDC001008_1.Checked = True Else chkDC001008_1.Checked = False
            If V(2) = "1" Then chkDC001008_2.Checked = True Else chkDC001008_2.Checked = False
            If V(3) = "1" Then chkDC001008_3.Checked = True Else chkDC001008_3.Checked = False
            If V(4) = "1" Then chkDC001008_4.Checked = True Else chkDC001008_4.Checked = False
            If V(5) = "1" Then chkDC001008_5.Checked = True Else chkDC001008_5.Checked = False
            If V(6) = "1" Then chkDC001008_6.Checked = True Else chkDC001008_6.Checked = False
            If V(7) = "1" Then chkDC001008_7.Checked = True Else chkDC001008_7.Checked = False
            If V(8) = "1" Then chkDC001008_8.Checked = True Else chkDC001008_8.Checked = False
            If V(9) = "1" Then chkDC001008_9.Checked = True Else chkDC001008_9.Checked = False
            If V(10) = "1" Then chkDC001008_10.Checked = True Else chkDC001008_10.Checked = False
            If V(11) = "1" Then chkDC001008_11.Checked = True Else chkDC001008_11.Checked = False
            ' The twelfth box reads V(12), the last position the loop extracts, so a string longer
            ' than twelve characters affects nothing beyond this box.
            If V(12) = "1" Then chkDC001008_12.Checked = True Else chkDC001008_12.Checked = False

            ' The text boxes resume here with DC001009. The A and B variants at 013 are separate
            ' fields, each copied on its own.
            txtDC001009.Text = DC001009                ' MODIFICATO 02/11/2019
            txtDC001010.Text = DC001010                ' MODIFICATO 02/11/2019
            txtDC001011.Text = DC001011                ' MODIFICATO 02/11/2019
            txtDC001012.Text = DC001012                ' MODIFICATO 02/11/2019
            txtDC001A13.Text = DC001A13                ' MODIFICATO 12/03/2021
            txtDC001B13.Text = DC001B13                ' MODIFICATO 12/03/2021
            txtDC001014.Text = DC001014                ' MODIFICATO 02/11/2019
            txtDC001015.Text = DC001015                ' MODIFICATO 02/11/2019
            txtDC001016.Text = DC001016                ' MODIFICATO 02/11/2019
            txtDC001017.Text = DC001017                ' MODIFICATO 02/11/2019
            txtDC001018.Text = DC001018                ' MODIFICATO 02/11/2019
            txtDC001019.Text = DC001019                ' MODIFICATO 02/11/2019
            txtDC001020.Text = DC001020                ' MODIFICATO 12/03/2021
            txtDC001021.Text = DC001021                ' MODIFICATO 02/11/2019
            txtDC001022.Text = DC001022                ' MODIFICATO 02/11/2019
            txtDC001023.Text = DC001023                ' MODIFICATO 02/11/2019
            txtDC001024.Text = DC001024                ' MODIFICATO 02/11/2019
            txtDC001025.Text = DC001025                ' MODIFICATO 02/11/2019
            txtDC001026.Text = DC001026                ' MODIFICATO 02/11/2019
            txtDC001027.Text = DC001027                ' MODIFICATO 02/11/2019
            txtDC001028.Text = DC001028                ' MODIFICATO 02/11/2019
            txtDC001029.Text = DC001029                ' MODIFICATO 02/11/2019
            txtDC001030.Text = DC001030                ' MODIFICATO 02/11/2019
            txtDC001031.Text = DC001031                ' MODIFICATO 02/11/2019
            txtDC001032.Text = DC001032                ' MODIFICATO 02/11/2019
            txtDC001033.Text = DC001033                ' MODIFICATO 02/11/2019
            txtDC001034.Text = DC001034                ' MODIFICATO 02/11/2019
            txtDC001035.Text = DC001035                ' MODIFICATO 02/11/2019
            txtDC001036.Text = DC001036                ' MODIFICATO 02/11/2019

            ' chkDC001037 uses the ordinary Checked conversion and is not part of the twelve-box
            ' row that follows.
            chkDC001037.Checked = DC001037             ' MODIFICATO 02/11/2019

            ' gestione check con variabile disabilitata

            DC001038 = Trim(DC001038)

            ' The same V is refilled for DC001038. Every pass of the loop overwrites all twelve
            ' slots, with empty strings past the end, so no character left over from DC001008 can
            ' reach these checkboxes.
            For I = 1 To 12                             ' SCOMPONE DC001038 E LO ASSEGNA ALLE VARIABILI V1 V2 V3 ... V11 V12
                V(I) = Mid(DC001038, I, 1)              ' QUESTA PARTE CONTINUA A FUNZIONARE ANCHE CON I CODICI ATTIVITA ALFANUMERICI
            Next

            ' This row uses the same rule as the DC001008 row: position N checks chkDC001038_N
            ' only when it holds "1".
            If V(1) = "1" Then chkDC001038_1.Checked = True Else chkDC001038_1.Checked = False
            If V(2) = "1" Then chkDC001038_2.Checked = True Else chkDC001038_2.Checked = False
            If V(3) = "1" Then chkDC001038_3.Checked = True Else chkDC001038_3.Checked = False
            If V(4) = "1" Then chkDC001038_4.Checked = True Else chkDC001038_4.Checked = False
            If V(5) = "1" Then chkDC001038_5.Checked = True Else chkDC001038_5.Checked = False
            If V(6) = "1" Then chkDC001038_6.Checked = True Else chkDC001038_6.Checked = False
            If V(7) = "1" Then chkDC001038_7.Checked = True Else chkDC001038_7.Checked = False
            If V(8) = "1" Then chkDC001038_8.Checked = True Else chkDC001038_8.Checked = False
            If V(9) = "1" Then chkDC001038_9.Checked = True Else chkDC001038_9.Checked = False
            If V(10) = "1" Then chkDC001038_10.Checked = True Else chkDC001038_10.Checked = False
            If V(11) = "1" Then chkDC001038_11.Checked = True Else chkDC001038_11.Checked = False
            If V(12) = "1" Then chkDC001038_12.Checked = True Else chkDC001038_12.Checked = False

            txtDC001039.Text = DC001039                ' MODIFICATO 02/11/2019

            ' For DC001040 the trim comes before the comment line but has the same effect as in
            ' the other rows: the shared variable is replaced by its trimmed form before it is
            ' split.
            DC001040 = Trim(DC001040)               ' modificato 28/01/2022

            ' gestione check con variabile disabilitata

            For I = 1 To 12                             ' SCOMPONE DC001040 E LO ASSEGNA ALLE VARIABILI V1 V2 V3 ... V11 V12
                ' DC001040 is split one character per slot, with empty slots past the end of the
                ' string.
                V(I) = Mid(DC001040, I, 1)              ' QUESTA PARTE CONTINUA A FUNZIONARE ANCHE CON I CODICI ATTIVITA ALFANUMERICI
            Next

            ' A DC001040 of "000000000001" leaves boxes 1 to 11 unchecked and checks only
            ' chkDC001040_12.
            If V(1) = "1" Then chkDC001040_1.Checked = True Else chkDC001040_1.Checked = False
            If V(2) = "1" Then chkDC001040_2.Checked = True Else chkDC001040_2.Checked = False
            If V(3) = "1" Then chkDC001040_3.Checked = True Else chkDC001040_3.Checked = False
            If V(4) = "1" Then chkDC001040_4.Checked = True Else chkDC001040_4.Checked = False
            If V(5) = "1" Then chkDC001040_5.Checked = True Else chkDC001040_5.Checked = False
            If V(6) = "1" Then chkDC001040_6.Checked = True Else chkDC001040_6.Checked = False
            If V(7) = "1" Then chkDC001040_7.Checked = True Else chkDC001040_7.Checked = False
            If V(8) = "1" Then chkDC001040_8.Checked = True Else chkDC001040_8.Checked = False
            If V(9) = "1" Then chkDC001040_9.Checked = True Else chkDC001040_9.Checked = False
            If V(10) = "1" Then chkDC001040_10.Checked = True Else chkDC001040_10.Checked = False
            If V(11) = "1" Then chkDC001040_11.Checked = True Else chkDC001040_11.Checked = False
            If V(12) = "1" Then chkDC001040_12.Checked = True Else chkDC001040_12.Checked = False

            txtDC001041.Text = DC001041                ' MODIFICATO 02/11/2019
            txtDC001042.Text = DC001042                ' MODIFICATO 02/11/2019
            txtDC001043.Text = DC001043                ' MODIFICATO 02/11/2019

            ' gestione check con variabile disabilitata
            DC001044 = Trim(DC001044)

            ' DC001044, trimmed just above, is split the same way into V(1) to V(12), replacing
            ' everything the DC001040 split left there.
            For I = 1 To 12                             ' SCOMPONE DC001044 E LO ASSEGNA ALLE VARIABILI V1 V2 V3 ... V11 V12
                V(I) = Mid(DC001044, I, 1)              ' QUESTA PARTE CONTINUA A FUNZIONARE ANCHE CON I CODICI ATTIVITA ALFANUMERICI
            Next

            ' Each of the twelve boxes in this row is checked only when its position in DC001044
            ' holds "1".
            If V(1) = "1" Then chkDC001044_1.Checked = True Else chkDC001044_1.Checked = False
            If V(2) = "1" Then chkDC001044_2.Checked = True Else chkDC001044_2.Checked = False
            If V(3) = "1" Then chkDC001044_3.Checked = True Else chkDC001044_3.Checked = False
            If V(4) = "1" Then chkDC001044_4.Checked = True Else chkDC001044_4.Checked = False
            If V(5) = "1" Then chkDC001044_5.Checked = True Else chkDC001044_5.Checked = False
            If V(6) = "1" Then chkDC001044_6.Checked = True Else chkDC001044_6.Checked = False
            If V(7) = "1" Then chkDC001044_7.Checked = True Else chkDC001044_7.Checked = False
            If V(8) = "1" Then chkDC001044_8.Checked = True Else chkDC001044_8.Checked = False
            If V(9) = "1" Then chkDC001044_9.Checked = True Else chkDC001044_9.Checked = False
            If V(10) = "1" Then chkDC001044_10.Checked = True Else chkDC001044_10.Checked = False
            If V(11) = "1" Then chkDC001044_11.Checked = True Else chkDC001044_11.Checked = False
            If V(12) = "1" Then chkDC001044_12.Checked = True Else chkDC001044_12.Checked = False

            txtDC001045.Text = DC001045                ' MODIFICATO 02/11/2019
            txtDC001046.Text = DC001046                ' MODIFICATO 02/11/2019
            txtDC001047.Text = DC001047            ' MODIFICATO 02/11/2019
            txtDC001048.Text = DC001048                ' MODIFICATO 02/11/2019

            chkDC001049.Checked = DC001049             ' MODIFICATO 02/11/2019

            ' gestione check con variabile disabilitata
            DC001050 = Trim(DC001050)           ' modificato 28/01/2022

            ' DC001050 is split the same way into the shared V, once DC001050 has been trimmed in
            ' place.
            For I = 1 To 12                             ' SCOMPONE DC001050 E LO ASSEGNA ALLE VARIABILI V1 V2 V3 ... V11 V12
                V(I) = Mid(DC001050, I, 1)              ' QUESTA PARTE CONTINUA A FUNZIONARE ANCHE CON I CODICI ATTIVITA ALFANUMERICI
            Next

            ' This is the DC001050 row: an empty DC001050 leaves all twelve boxes unchecked.
            If V(1) = "1" Then chkDC001050_1.Checked = True Else chkDC001050_1.Checked = False
            If V(2) = "1" Then chkDC001050_2.Checked = True Else chkDC001050_2.Checked = False
            If V(3) = "1" Then chkDC001050_3.Checked = True Else chkDC001050_3.Checked = False
            If V(4) = "1" Then chkDC001050_4.Checked = True Else chkDC001050_4.Checked = False
            If V(5) = "1" Then chkDC001050_5.Checked = True Else chkDC001050_5.Checked = False
            If V(6) = "1" Then chkDC001050_6.Checked = True Else chkDC001050_6.Checked = False
            If V(7) = "1" Then chkDC001050_7.Checked = True Else chkDC001050_7.Checked = False
            If V(8) = "1" Then chkDC001050_8.Checked = True Else chkDC001050_8.Checked = False
            If V(9) = "1" Then chkDC001050_9.Checked = True Else chkDC001050_9.Checked = False
            If V(10) = "1" Then chkDC001050_10.Checked = True Else chkDC001050_10.Checked = False
            If V(11) = "1" Then chkDC001050_11.Checked = True Else chkDC001050_11.Checked = False
            If V(12) = "1" Then chkDC001050_12.Checked = True Else chkDC001050_12.Checked = False

            ' cmbDC001051 takes its variable through EditValue with no zero test, like the other
            ' DC combos.
            cmbDC001051.EditValue = DC001051           ' MODIFICATO 19/11/2019

            txtDC001052.Text = DC001052                ' MODIFICATO 02/11/2019
            txtDC001053.Text = DC001053                ' MODIFICATO 02/11/2019
            txtDC001054.Text = DC001054                ' MODIFICATO 02/11/2019
            txtDC001055.Text = DC001055                ' MODIFICATO 02/11/2019
            txtDC001056.Text = DC001056                ' MODIFICATO 02/11/2019
            txtDC001057.Text = DC001057                ' MODIFICATO 02/11/2019
            txtDC001058.Text = DC001058                ' MODIFICATO 02/11/2019

            ' chkDC001059 uses the ordinary Checked conversion. The row it precedes uses the "1"
            ' character test instead.
            chkDC001059.Checked = DC001059             ' MODIFICATO 02/11/2019

            ' gestione check con variabile disabilitata
            DC001060 = Trim(DC001060)

            ' DC001060 is trimmed in place and then split into V, overwriting all twelve slots.
            For I = 1 To 12                             ' SCOMPONE DC001060 E LO ASSEGNA ALLE VARIABILI V1 V2 V3 ... V11 V12
                V(I) = Mid(DC001060, I, 1)              ' QUESTA PARTE CONTINUA A FUNZIONARE ANCHE CON I CODICI ATTIVITA ALFANUMERICI
            Next

            ' In the DC001060 row, each box is checked only for a "1" at its position.
            If V(1) = "1" Then chkDC001060_1.Checked = True Else chkDC001060_1.Checked = False
            If V(2) = "1" Then chkDC001060_2.Checked = True Else chkDC001060_2.Checked = False
            If V(3) = "1" Then chkDC001060_3.Checked = True Else chkDC001060_3.Checked = False
            If V(4) = "1" Then chkDC001060_4.Checked = True Else chkDC001060_4.Checked = False
            If V(5) = "1" Then chkDC001060_5.Checked = True Else chkDC001060_5.Checked = False
            If V(6) = "1" Then chkDC001060_6.Checked = True Else chkDC001060_6.Checked = False
            If V(7) = "1" Then chkDC001060_7.Checked = True Else chkDC001060_7.Checked = False
            If V(8) = "1" Then chkDC001060_8.Checked = True Else chkDC001060_8.Checked = False
            If V(9) = "1" Then chkDC001060_9.Checked = True Else chkDC001060_9.Checked = False
            If V(10) = "1" Then chkDC001060_10.Checked = True Else chkDC001060_10.Checked = False
            If V(11) = "1" Then chkDC001060_11.Checked = True Else chkDC001060_11.Checked = False
            If V(12) = "1" Then chkDC001060_12.Checked = True Else chkDC001060_12.Checked = False

            ' cmbDC001061 and cmbDC001062 are EditValue combos that receive their variables with
            ' no zero test.
            cmbDC001061.EditValue = DC001061            ' MODIFICATO 19/11/2019
            cmbDC001062.EditValue = DC001062           ' MODIFICATO 19/11/2019

            txtDC001063.Text = DC001063                ' MODIFICATO 02/11/2019
            txtDC001064.Text = DC001064                ' MODIFICATO 02/11/2019
            txtDC001065.Text = DC001065                ' MODIFICATO 02/11/2019
            txtDC001066.Text = DC001066                ' MODIFICATO 02/11/2019
            txtDC001067.Text = DC001067                ' MODIFICATO 02/11/2019
            txtDC001068.Text = DC001068                ' MODIFICATO 02/11/2019

            chkDC001069.Checked = DC001069             ' MODIFICATO 02/11/2019

            ' gestione check con variabile disabilitata
            DC001070 = Trim(DC001070)

            ' DC001070 is the last of the seven split strings. It is trimmed in place and refilled
            ' into V like the others.
            For I = 1 To 12                             ' SCOMPONE DC001070 E LO ASSEGNA ALLE VARIABILI V1 V2 V3 ... V11 V12
                V(I) = Mid(DC001070, I, 1)              ' QUESTA PARTE CONTINUA A FUNZIONARE ANCHE CON I CODICI ATTIVITA ALFANUMERICI
            Next

            ' In the DC001070 row, each box is checked only for a "1" at its position. After this
            ' row, V is no longer used.
            If V(1) = "1" Then chkDC001070_1.Checked = True Else chkDC001070_1.Checked = False
            If V(2) = "1" Then chkDC001070_2.Checked = True Else chkDC001070_2.Checked = False
            If V(3) = "1" Then chkDC001070_3.Checked = True Else chkDC001070_3.Checked = False
            If V(4) = "1" Then chkDC001070_4.Checked = True Else chkDC001070_4.Checked = False
            If V(5) = "1" Then chkDC001070_5.Checked = True Else chkDC001070_5.Checked = False
            If V(6) = "1" Then chkDC001070_6.Checked = True Else chkDC001070_6.Checked = False
            If V(7) = "1" Then chkDC001070_7.Checked = True Else chkDC001070_7.Checked = False
            If V(8) = "1" Then chkDC001070_8.Checked = True Else chkDC001070_8.Checked = False
            If V(9) = "1" Then chkDC001070_9.Checked = True Else chkDC001070_9.Checked = False
            If V(10) = "1" Then chkDC001070_10.Checked = True Else chkDC001070_10.Checked = False
            If V(11) = "1" Then chkDC001070_11.Checked = True Else chkDC001070_11.Checked = False
            If V(12) = "1" Then chkDC001070_12.Checked = True Else chkDC001070_12.Checked = False

            ' chkDC001071 uses the ordinary Checked conversion, not the "1" character test of the
            ' split rows.
            chkDC001071.Checked = DC001071             ' MODIFICATO 02/11/2019

            ' Non messo in chiaro fra le variabile calolate
            ' vedi script per le lunghezze
            cmbDC001072.EditValue = DC001072           ' MODIFICATO 02/11/2019

            ' cmbDC001072, just above, receives its variable unchanged through EditValue. The text
            ' boxes DC001073 to DC001079 follow as plain copies.
            txtDC001073.Text = DC001073                ' MODIFICATO 02/11/2019
            txtDC001074.Text = DC001074                ' MODIFICATO 02/11/2019
            txtDC001075.Text = DC001075                ' MODIFICATO 02/11/2019
            txtDC001076.Text = DC001076                ' MODIFICATO 02/11/2019
            txtDC001077.Text = DC001077                ' MODIFICATO 02/11/2019
            txtDC001078.Text = DC001078                ' MODIFICATO 02/11/2019
            txtDC001079.Text = DC001079                ' MODIFICATO 02/11/2019

            ' Non messo in chiaro fra le variabile calolate
            ' vedi script per le lunghezze
            cmbDC001080.EditValue = DC001080           ' MODIFICATO 02/11/2019

            ' cmbDC001080, just above, is filled through EditValue in the same way, and DC001081
            ' to DC001084 follow as text boxes.
            txtDC001081.Text = DC001081                ' MODIFICATO 02/11/2019
            txtDC001082.Text = DC001082                ' MODIFICATO 02/11/2019
            txtDC001083.Text = DC001083                ' MODIFICATO 02/11/2019
            txtDC001084.Text = DC001084                ' MODIFICATO 02/11/2019

            ' chkDC001085 uses the ordinary Checked conversion.
            chkDC001085.Checked = DC001085             ' MODIFICATO 02/11/2019

            txtDC001086.Text = DC001086                ' MODIFICATO 02/11/2019

            ' *** SEZIONE II ***

            ' Non messo in chiaro fra le variabile calolate
            ' vedi script per le lunghezze
            cmbDC001091.EditValue = DC001091           ' MODIFICATO 02/11/2019

            ' Section II opens with cmbDC001091 through EditValue, followed by four text boxes and
            ' chkDC001096.
            txtDC001092.Text = DC001092                ' MODIFICATO 02/11/2019
            txtDC001093.Text = DC001093                ' MODIFICATO 02/11/2019
            txtDC001094.Text = DC001094                ' MODIFICATO 02/11/2019
            txtDC001095.Text = DC001095                ' MODIFICATO 02/11/2019
            chkDC001096.Checked = DC001096             ' MODIFICATO 02/11/2019

            ' DICHIARAZIONE DI CUI SOPRA: 2-QUADRO-SD:
            txtDF001801.Text = DF001801                ' MODIFICATO 02/11/2019
            ' The DF fields that follow are mostly text boxes, broken by five checkboxes at 818,
            ' 854, 855, 889 and 895. All five use the ordinary Checked conversion.
            txtDF001802.Text = DF001802                ' MODIFICATO 02/11/2019
            txtDF001803.Text = DF001803                ' MODIFICATO 28/10/2019
            txtDF001804.Text = DF001804                ' MODIFICATO 02/11/2019
            txtDF001805.Text = DF001805                ' MODIFICATO 02/11/2019
            txtDF001806.Text = DF001806                ' MODIFICATO 02/11/2019
            txtDF001807.Text = DF001807                ' MODIFICATO 02/11/2019
            txtDF001808.Text = DF001808                ' MODIFICATO 28/10/2019
            txtDF001809.Text = DF001809                ' MODIFICATO 02/11/2019
            txtDF001810.Text = DF001810                ' MODIFICATO 02/11/2019
            txtDF001811.Text = DF001811                ' MODIFICATO 02/11/2019
            txtDF001812.Text = DF001812                ' MODIFICATO 02/11/2019
            txtDF001813.Text = DF001813                ' MODIFICATO 02/11/2019
            txtDF001814.Text = DF001814                ' MODIFICATO 02/11/2019
            txtDF001815.Text = DF001815                ' MODIFICATO 02/11/2019
            txtDF001816.Text = DF001816                ' MODIFICATO 02/11/2019
            txtDF001817.Text = DF001817                ' MODIFICATO 02/11/2019

            ' chkDF001818 is the first DF checkbox and uses the ordinary Checked conversion.
            chkDF001818.Checked = DF001818             ' MODIFICATO 02/11/2019

            txtDF001819.Text = DF001819                ' MODIFICATO 02/11/2019
            ' Suffixes with A or B in place of a digit, such as DF001A20 and DF001B20, are
            ' distinct variables and controls, each copied on its own.
            txtDF001A20.Text = DF001A20                ' MODIFICATO 02/11/2019
            txtDF001B20.Text = DF001B20                ' MODIFICATO 02/11/2019
            txtDF001A21.Text = DF001A21                ' MODIFICATO 02/11/2019
            txtDF001B21.Text = DF001B21                ' MODIFICATO 02/11/2019
            txtDF001A22.Text = DF001A22                ' MODIFICATO 02/11/2019
            txtDF001B22.Text = DF001B22                ' MODIFICATO 02/11/2019
            txtDF001823.Text = DF001823                ' MODIFICATO 02/11/2019
            txtDF001824.Text = DF001824                ' MODIFICATO 02/11/2019
            txtDF001825.Text = DF001825                ' MODIFICATO 02/11/2019
            txtDF001826.Text = DF001826                ' MODIFICATO 02/11/2019
            txtDF001827.Text = DF001827                ' MODIFICATO 02/11/2019
            txtDF001828.Text = DF001828                ' MODIFICATO 02/11/2019
            txtDF001829.Text = DF001829                ' MODIFICATO 02/11/2019
            txtDF001830.Text = DF001830                ' MODIFICATO 02/11/2019
            txtDF001831.Text = DF001831                ' MODIFICATO 02/11/2019
            txtDF001832.Text = DF001832                ' MODIFICATO 02/11/2019
            txtDF001833.Text = DF001833                ' MODIFICATO 02/11/2019
            txtDF001834.Text = DF001834                ' MODIFICATO 02/11/2019
            txtDF001A35.Text = DF001A35                ' MODIFICATO 02/11/2019
            txtDF001B35.Text = DF001B35                ' MODIFICATO 02/11/2019
            txtDF001A36.Text = DF001A36                ' MODIFICATO 02/11/2019
            txtDF001B36.Text = DF001B36                ' MODIFICATO 02/11/2019
            txtDF001A37.Text = DF001A37                ' MODIFICATO 02/11/2019
            txtDF001B37.Text = DF001B37                ' MODIFICATO 02/11/2019
            txtDF001838.Text = DF001838                ' MODIFICATO 02/11/2019
            txtDF001839.Text = DF001839                ' MODIFICATO 02/11/2019
            txtDF001840.Text = DF001840                ' MODIFICATO 02/11/2019
            txtDF001841.Text = DF001841                ' MODIFICATO 02/11/2019
            txtDF001842.Text = DF001842                ' MODIFICATO 02/11/2019
            txtDF001843.Text = DF001843                ' MODIFICATO 02/11/2019
            txtDF001844.Text = DF001844                ' MODIFICATO 02/11/2019
            txtDF001845.Text = DF001845                ' MODIFICATO 02/11/2019
            txtDF001846.Text = DF001846                ' MODIFICATO 02/11/2019
            txtDF001847.Text = DF001847                ' MODIFICATO 02/11/2019
            txtDF001848.Text = DF001848                ' MODIFICATO 02/11/2019
            txtDF001849.Text = DF001849                ' MODIFICATO 02/11/2019
            txtDF001850.Text = DF001850                ' MODIFICATO 02/11/2019
            txtDF001851.Text = DF001851                ' MODIFICATO 02/11/2019
            txtDF001852.Text = DF001852                ' MODIFICATO 02/11/2019
            txtDF001853.Text = DF001853                ' MODIFICATO 28/10/2019

            ' chkDF001854 and chkDF001855 are two adjacent checkboxes, each converted separately
            ' from its own variable.
            chkDF001854.Checked = DF001854             ' MODIFICATO 02/11/2019
            chkDF001855.Checked = DF001855         ' MODIFICATO 02/11/2019

            txtDF001856.Text = DF001856                ' MODIFICATO 02/11/2019

            ' More A/B pairs follow, from 57 to 59, each side with its own text box.
            txtDF001A57.Text = DF001A57                ' MODIFICATO 02/11/2019
            txtDF001B57.Text = DF001B57                ' MODIFICATO 02/11/2019
            txtDF001A58.Text = DF001A58                ' MODIFICATO 02/11/2019
            txtDF001B58.Text = DF001B58                ' MODIFICATO 02/11/2019
            txtDF001A59.Text = DF001A59                ' MODIFICATO 02/11/2019
            txtDF001B59.Text = DF001B59                ' MODIFICATO 02/11/2019
            txtDF001860.Text = DF001860                ' MODIFICATO 02/11/2019
            txtDF001861.Text = DF001861                ' MODIFICATO 02/11/2019
            txtDF001862.Text = DF001862                ' MODIFICATO 02/11/2019
            txtDF001863.Text = DF001863                ' MODIFICATO 02/11/2019
            txtDF001864.Text = DF001864                ' MODIFICATO 02/11/2019
            txtDF001865.Text = DF001865                ' MODIFICATO 02/11/2019
            txtDF001866.Text = DF001866                ' MODIFICATO 02/11/2019
            txtDF001867.Text = DF001867                ' MODIFICATO 02/11/2019
            txtDF001868.Text = DF001868                ' MODIFICATO 02/11/2019
            txtDF001869.Text = DF001869                ' MODIFICATO 02/11/2019
            txtDF001870.Text = DF001870                ' MODIFICATO 02/11/2019
            txtDF001871.Text = DF001871                ' MODIFICATO 02/11/2019
            txtDF001872.Text = DF001872                ' MODIFICATO 02/11/2019
            txtDF001873.Text = DF001873                ' MODIFICATO 02/11/2019
            txtDF001874.Text = DF001874                ' MODIFICATO 02/11/2019
            txtDF001A75.Text = DF001A75                ' MODIFICATO 02/11/2019
            txtDF001B75.Text = DF001B75                ' MODIFICATO 02/11/2019
            txtDF001876.Text = DF001876                ' MODIFICATO 02/11/2019
            txtDF001877.Text = DF001877                ' MODIFICATO 02/11/2019
            txtDF001878.Text = DF001878                ' MODIFICATO 02/11/2019
            txtDF001879.Text = DF001879                ' MODIFICATO 02/11/2019
            txtDF001880.Text = DF001880                ' MODIFICATO 02/11/2019
            txtDF001881.Text = DF001881                ' MODIFICATO 02/11/2019
            txtDF001882.Text = DF001882                ' MODIFICATO 02/11/2019
            txtDF001A83.Text = DF001A83                ' MODIFICATO 02/11/2019
            txtDF001B83.Text = DF001B83                ' MODIFICATO 02/11/2019
            txtDF001884.Text = DF001884                ' MODIFICATO 02/11/2019
            txtDF001885.Text = DF001885                ' MODIFICATO 02/11/2019
            txtDF001886.Text = DF001886                ' MODIFICATO 02/11/2019
            txtDF001887.Text = DF001887                ' MODIFICATO 02/11/2019
            txtDF001888.Text = DF001888                ' MODIFICATO 02/11/2019

            ' chkDF001889 uses the ordinary Checked conversion between two runs of text boxes.
            chkDF001889.Checked = DF001889             ' MODIFICATO 02/11/2019

            txtDF001890.Text = DF001890                ' MODIFICATO 02/11/2019
            txtDF001891.Text = DF001891                ' MODIFICATO 02/11/2019
            txtDF001892.Text = DF001892                ' MODIFICATO 02/11/2019
            txtDF001893.Text = DF001893                ' MODIFICATO 02/11/2019
            txtDF001894.Text = DF001894                ' MODIFICATO 02/11/2019

            ' chkDF001895 is the last DF checkbox. Everything after it in DF is a text box.
            chkDF001895.Checked = DF001895             ' MODIFICATO 02/11/2019

            txtDF001A96.Text = DF001A96                ' MODIFICATO 02/11/2019
            txtDF001B96.Text = DF001B96                ' MODIFICATO 02/11/2019
            txtDF001A97.Text = DF001A97                ' MODIFICATO 02/11/2019
            txtDF001B97.Text = DF001B97                ' MODIFICATO 02/11/2019
            txtDF001898.Text = DF001898                ' MODIFICATO 02/11/2019
            txtDF001899.Text = DF001899                ' MODIFICATO 02/11/2019
            ' DF001900 to DF001917 are eighteen consecutive text boxes, and DF001920 follows on
            ' its own.
            txtDF001900.Text = DF001900                ' AGGIUNTO 02/11/2019
            txtDF001901.Text = DF001901                ' AGGIUNTO 02/11/2019
            txtDF001902.Text = DF001902                ' AGGIUNTO 02/11/2019
            txtDF001903.Text = DF001903                ' AGGIUNTO 02/11/2019
            txtDF001904.Text = DF001904                ' AGGIUNTO 02/11/2019
            txtDF001905.Text = DF001905                ' AGGIUNTO 02/11/2019
            txtDF001906.Text = DF001906                ' AGGIUNTO 02/11/2019
            txtDF001907.Text = DF001907                ' AGGIUNTO 02/11/2019
            txtDF001908.Text = DF001908                ' AGGIUNTO 02/11/2019
            txtDF001909.Text = DF001909                ' AGGIUNTO 02/11/2019
            txtDF001910.Text = DF001910                ' AGGIUNTO 02/11/2019
            txtDF001911.Text = DF001911                ' AGGIUNTO 02/11/2019
            txtDF001912.Text = DF001912                ' AGGIUNTO 02/11/2019
            txtDF001913.Text = DF001913                ' AGGIUNTO 02/11/2019
            txtDF001914.Text = DF001914                ' AGGIUNTO 02/11/2019
            txtDF001915.Text = DF001915                ' AGGIUNTO 02/11/2019
            txtDF001916.Text = DF001916                ' AGGIUNTO 02/11/2019
            txtDF001917.Text = DF001917                ' AGGIUNTO 02/11/2019

            txtDF001920.Text = DF001920                ' AGGIUNTO 02/11/2019

            ' ********************************************
            ' *** 3-QUADRO-SD (Dati del coniuge se unico) **
            ' ********************************************

            txtDN001001.Text = DN001001                ' AGGIUNTO 17/10/2020
            ' DN001001 to DN001054 are fifty-four text boxes filled in suffix order. They sit
            ' inside the G block, so they too are refreshed only when chkQuadroG is checked.
            txtDN001002.Text = DN001002                ' AGGIUNTO 17/10/2020
            txtDN001003.Text = DN001003                ' AGGIUNTO 17/10/2020
            txtDN001004.Text = DN001004                ' AGGIUNTO 17/10/2020

            txtDN001005.Text = DN001005                ' AGGIUNTO 17/10/2020
            txtDN001006.Text = DN001006                ' AGGIUNTO 17/10/2020
            txtDN001007.Text = DN001007                ' AGGIUNTO 17/10/2020
            txtDN001008.Text = DN001008                ' AGGIUNTO 17/10/2020
            txtDN001009.Text = DN001009                ' AGGIUNTO 17/10/2020
            txtDN001010.Text = DN001010                ' AGGIUNTO 17/10/2020
            txtDN001011.Text = DN001011                ' AGGIUNTO 17/10/2020
            txtDN001012.Text = DN001012                ' AGGIUNTO 17/10/2020
            txtDN001013.Text = DN001013                ' AGGIUNTO 17/10/2020
            txtDN001014.Text = DN001014                ' AGGIUNTO 17/10/2020
            txtDN001015.Text = DN001015                ' AGGIUNTO 17/10/2020
            txtDN001016.Text = DN001016                ' AGGIUNTO 17/10/2020
            txtDN001017.Text = DN001017                ' AGGIUNTO 17/10/2020
            txtDN001018.Text = DN001018                ' AGGIUNTO 17/10/2020
            txtDN001019.Text = DN001019                ' AGGIUNTO 17/10/2020
            txtDN001020.Text = DN001020                ' AGGIUNTO 17/10/2020
            txtDN001021.Text = DN001021                ' AGGIUNTO 17/10/2020
            txtDN001022.Text = DN001022                ' AGGIUNTO 17/10/2020
            txtDN001023.Text = DN001023                ' AGGIUNTO 17/10/2020
            txtDN001024.Text = DN001024                ' AGGIUNTO 17/10/2020
            txtDN001025.Text = DN001025                ' AGGIUNTO 17/10/2020
            txtDN001026.Text = DN001026                ' AGGIUNTO 17/10/2020
            txtDN001027.Text = DN001027                ' AGGIUNTO 17/10/2020
            txtDN001028.Text = DN001028                ' AGGIUNTO 17/10/2020
            txtDN001029.Text = DN001029                ' AGGIUNTO 17/10/2020
            txtDN001030.Text = DN001030                ' AGGIUNTO 17/10/2020
            txtDN001031.Text = DN001031                ' AGGIUNTO 17/10/2020
            txtDN001032.Text = DN001032                ' AGGIUNTO 17/10/2020
            txtDN001033.Text = DN001033                ' AGGIUNTO 17/10/2020
            txtDN001034.Text = DN001034                ' AGGIUNTO 17/10/2020
            txtDN001035.Text = DN001035                ' AGGIUNTO 17/10/2020
            txtDN001036.Text = DN001036                ' AGGIUNTO 17/10/2020
            txtDN001037.Text = DN001037                ' AGGIUNTO 17/10/2020
            txtDN001038.Text = DN001038                ' AGGIUNTO 17/10/2020
            txtDN001039.Text = DN001039                ' AGGIUNTO 17/10/2020
            txtDN001040.Text = DN001040                ' AGGIUNTO 17/10/2020
            txtDN001041.Text = DN001041                ' AGGIUNTO 17/10/2020
            txtDN001042.Text = DN001042                ' AGGIUNTO 17/10/2020
            txtDN001043.Text = DN001043                ' AGGIUNTO 17/10/2020
            txtDN001044.Text = DN001044                ' AGGIUNTO 17/10/2020
            txtDN001045.Text = DN001045                ' AGGIUNTO 17/10/2020
            txtDN001046.Text = DN001046                ' AGGIUNTO 17/10/2020
            txtDN001047.Text = DN001047                ' AGGIUNTO 17/10/2020
            txtDN001048.Text = DN001048                ' AGGIUNTO 17/10/2020
            txtDN001049.Text = DN001049                ' DN001049  AGGIUNTO 02/11/2019
            txtDN001050.Text = DN001050                ' DN001050  AGGIUNTO 02/11/2019
            txtDN001051.Text = DN001051                ' DN001051  AGGIUNTO 02/11/2019
            txtDN001052.Text = DN001052                ' DN001052  AGGIUNTO 02/11/2019
            txtDN001053.Text = DN001053                ' DN001053  AGGIUNTO 02/11/2019
            txtDN001054.Text = DN001054                ' DN001054  AGGIUNTO 02/11/2019

            ' ANNOTAZIONI is the last value set. It also sits inside the G block, so it is
            ' refreshed only when chkQuadroG is checked.
            txtANNOTAZIONI.Text = ANNOTAZIONI

        End If

        ' Exit Sub keeps the normal path from running into errHandler below. Without it, every
        ' call would fall into the handler and call GestioneERRORE with no error pending.
        Exit Sub

' This label is reached only through the On Error GoTo at the top, from a failing statement in any
' of the three blocks.
errHandler:
        ' The mouse cursor is put back to the default before the error is handled, whatever cursor
        ' was showing when the failure happened.
        Cursor.Current = Cursors.Default

        ' GestioneERRORE receives the error number, the description, a label naming the routine
        ' and False. This routine looks only at whether the answer is "N".
        If GestioneERRORE(Err.Number, Err.Description, "RiempiCampiGH", False) = "N" Then
            ' When GestioneERRORE answers "N", execution continues at the statement after the one
            ' that failed, so the remaining controls are still filled. Any other answer falls
            ' through to End Sub and leaves the later controls as they were. After Resume Next the
            ' handler stays armed, so a later failure comes back here again.
            Resume Next

        End If

    End Sub

End Class
