' Builds the knitting directions for a collar or neckline trim and shows them in
' RichTextBoxCollars. It first turns the neck measurements and gauges into back and front stitch
' counts using a power-mean curve whose exponent depends on NB and NF. For COLLARTYPE 8 it may
' shorten the lapel depth. It then writes a plain-text report to COLLARS.TXT: a header, directions
' for the collar type, notes and buttonhole positions. Finally it reads the whole file back into
' the text box and calls CollarDraw. The counts must be computed before any printing, and the file
' must be closed before it is reopened for reading, because both passes use file number 2.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
	''' <summary>
	''' Reads gauges and tensions from the spinners into form-level fields, so the values this run
	''' used stay in those fields after the call.
	''' </summary>
	Sub CollarTextView()
		Dim STR1 As String
		Dim STR2 As String
		STR1 = ""
		STR2 = ""
		'=================== TEXT VIEW DISPLAY ===========================
		If CM = 1 Then UNITS = RadioButtonInch.Text Else UNITS = RadioButtonCM.Text
		' Gauges are per unit of length, so a length times STG gives stitches and a length times
		' RWG gives rows throughout the report.
		STG = NumericUpDownCollarSG.Value
		RWG = NumericUpDownCollarRG.Value
		TENSIONC_M = NumericUpDownCollarTensionMain.Value
		TENSIONC_R = NumericUpDownCollarTensionRib.Value
		' X is half the neckline width, so each curve below measures one side only, from the
		' centre line outwards.
		X = NECKWIDE / 2
		' The front depth comes from the text box text rather than a field. Val yields 0 for
		' non-numeric text, and with YF = 0 the front curve collapses to just the half width X.
		YF = Format(Val(TextBoxCollarNecklongF.Text), "") 'FRONTNECKLONG
		YB = NECKLONGB
		' The Log/Exp pair cancels, leaving only the ratio: about 1.78 (2.8/1.57) when NB is 7 or
		' 8, otherwise about 1.53 (2.4/1.57).
		If NB = 7 Or NB = 8 Then
			FACTOR = Math.Log(Math.Exp(2.8)) / Math.Log(Math.Exp(1.57))
		Else
			FACTOR = Math.Log(Math.Exp(2.4)) / Math.Log(Math.Exp(1.57))
		End If
		' B is twice the power-mean distance (X^p + YB^p)^(1/p), counting both back sides.
		' Example: X = 4, YB = 1 and p ≈ 1.53 give about 4.31 per side, so B ≈ 8.6, which with STG
		' = 5 is about 43 back stitches.
		B = 2 * (X ^ FACTOR + YB ^ FACTOR) ^ (1 / FACTOR)
		BACKSTITCHES = STG * B
		' The front exponent is chosen again from NF, independently of the one used for the back.
		If NF = 7 Or NF = 8 Then
			FACTOR = Math.Log(Math.Exp(2.8)) / Math.Log(Math.Exp(1.57))
		Else
			FACTOR = Math.Log(Math.Exp(2.4)) / Math.Log(Math.Exp(1.57))
		End If
		' FRONTSTITCHES covers one front side; later lines double it for a whole front. An NF
		' value not listed here leaves FRONTSTITCHES at whatever it held before this call.
		Select Case NF
			Case 0, 3, 7, 8, 10
				FRONTSTITCHES = STG * (X ^ FACTOR + YF ^ FACTOR) ^ (1 / FACTOR)
			' Cases 1 and 5 subtract half the placket insert width from the horizontal run, case 2
			' half the V-cut width, and case 9 half of UWIDTHF. This shortens the curve before the
			' power mean is taken.
			Case 1
				FRONTSTITCHES = STG * ((X - TABWIDE / 2) ^ FACTOR + YF ^ FACTOR) ^ (1 / FACTOR)
			Case 2
				FRONTSTITCHES = STG * ((X - CUTWIDE / 2) ^ FACTOR + YF ^ FACTOR) ^ (1 / FACTOR)
			Case 9
				FRONTSTITCHES = STG * ((X - UWIDTHF / 2) ^ FACTOR + YF ^ FACTOR) ^ (1 / FACTOR)
			Case 4
				' Case 4 always uses the straight-line distance (exponent 2), whatever FACTOR was
				' set to above.
				FRONTSTITCHES = STG * (X ^ 2 + YF ^ 2) ^ 0.5
			Case 5
				FRONTSTITCHES = STG * ((X - TABWIDE / 2) ^ FACTOR + YF ^ FACTOR) ^ (1 / FACTOR)
			Case 6
				' A straight notch run (its depth plus half its width) is added to the straight
				' diagonal from the notch corner to the edge. Example: X = 4, YF = 3, a notch 1
				' deep and 2 wide, and STG = 5 give 5*(1+1) + 5*sqrt(9+4) ≈ 10 + 18 = 28 stitches.
				FRONTSTITCHES = STG * (NOTCHLONG + NOTCHWIDE / 2) + STG * ((X - NOTCHWIDE / 2) ^ 2 + (YF - NOTCHLONG) ^ 2) ^ 0.5
			' As their trims under COLLARTYPE 5: a square neck runs half the width across and then
			' straight up, a boat neck straight across.
			Case 11
				' Example: X = 4, YF = 3 and STG = 5 give 35 stitches per side for case 11 and 20
				' for case 12.
				FRONTSTITCHES = STG * (X + YF)
			Case 12
				FRONTSTITCHES = STG * X
		End Select
		'==================================================================
		GroupBoxLapel.Visible = False
		' The lapel group box is hidden first, so it shows only while COLLARTYPE is 8.
		If COLLARTYPE = 8 Then
			GroupBoxLapel.Visible = True
			' The cap is half of (one front plus half the back, less one STG), converted back to
			' length. Example: FRONTSTITCHES 30, BACKSTITCHES 40 and STG 5 give 0.5*45/5 = 4.5, so
			' a depth of 6 is cut to 4.5. A depth below the cap is left unchanged.
			If LAPELDEEP >= Math.Abs(0.5 * (FRONTSTITCHES + BACKSTITCHES / 2 - STG) / STG) Then
				LAPELDEEP = 0.5 * (FRONTSTITCHES + BACKSTITCHES / 2 - STG) / STG
				' Writing the clamped value back keeps the spinner in step. A WinForms
				' NumericUpDown throws if the value is outside its Minimum..Maximum range, and a
				' changed value raises its ValueChanged event.
				NumericUpDownLapelLong.Value = LAPELDEEP
			End If
			' HYPOTENUSE is the slanted lapel edge in stitches; the COLLARTYPE 8 back panel
			' subtracts it twice. Example: depth 3, width 4 and STG 5 give 5*5 = 25.
			HYPOTENUSE = STG * (LAPELDEEP ^ 2 + LAPELWIDE ^ 2) ^ 0.5
		End If
		' Output mode creates or truncates COLLARS.TXT in the current working directory. File
		' number 2 must not already be open, or FileOpen raises an error.
		FileOpen(2, "COLLARS.TXT", OpenMode.Output)
		PrintLine(2)
		' The title uses the second combo box when it has text, otherwise the first.
		If ComboBoxCollars2.Text = "" Then
			PrintLine(2, ComboBoxCollars1.Text & " KNITTING INFORMATION ")
		Else
			PrintLine(2, ComboBoxCollars2.Text & " KNITTING INFORMATION ")
		End If
		PrintLine(2, "(FRONT NECKLINE STYLE = " & FRONTNECKLINE & ")")
		PrintLine(2, "==============================================================")
		' TAB(35) starts the second item at column 35, so the header forms two aligned columns,
		' each value shown with one decimal.
		PrintLine(2, Format(STG, "0.0") & ": Collar Trim Stitch Gauge", TAB(35), Format(TENSIONC_M, "0.0") & ": Collar Main Bed Tension")
		PrintLine(2, Format(RWG, "0.0") & ": Collar Trim Row Gauge", TAB(35), Format(TENSIONC_R, "0.0") & ": Collar Ribber Tension")
		PrintLine(2)
		' The front length printed is the text box value, matching YF. The buttonhole section
		' further down uses the NECKLONGF field instead.
		PrintLine(2, Format(NECKWIDE, "0.0") & ": Neckline Width", TAB(35), Format(Val(TextBoxCollarNecklongF.Text), "0.0") & ": Front Neck Length")
		' Only the caption for TRIMWIDE changes here: type 5 calls it a trim, types below 2 a
		' panel, and all others a collar.
		If COLLARTYPE = 5 Then
			PrintLine(2, Format(TRIMWIDE, "0.0") & ": Neckline Trim Width", TAB(35), Format(NECKLONGB, "0.0") & ": Back Neck Length")
		ElseIf COLLARTYPE < 2 Then
			PrintLine(2, Format(TRIMWIDE, "0.0") & ": Collar Panel Width", TAB(35), Format(NECKLONGB, "0.0") & ": Back Neck Length")
		Else
			PrintLine(2, Format(TRIMWIDE, "0.0") & ": Collar Width", TAB(35), Format(NECKLONGB, "0.0") & ": Back Neck Length")
		End If
		If COLLARTYPE = 8 Then
			PrintLine(2, Format(LAPELWIDE, "0.0") & ": Lapel Width", TAB(35), Format(LAPELDEEP, "0.0") & ": Lapel Outer Length")
		End If
		If COLLARTYPE = 8 Then PrintLine(2, Format(LAPELNOTCH, "0.0") & ": Lapel Notch Width")
		' Placket insert sizes are listed only for NF 1, although NF 5 also prints insert
		' directions in the trim section.
		If NF = 1 Then PrintLine(2, Format(TABWIDE, "0.0") & ": Placket Insert Width", TAB(35), Format(TABLONG, "0.0") & ": Placket Insert Depth")
		PrintLine(2, "(All Measurements in " & UNITS & ")")
		PrintLine(2)
		PrintLine(2, "- KNITTING DIRECTIONS -")
		PrintLine(2, "=======================")
		'===================== PAGE COLLARS ======================================
		Select Case COLLARTYPE
			Case 5
				PrintLine(2, "Knit Back Neckline Trim: ")
				' Every piece is TRIMWIDE deep, that is RWG*TRIMWIDE rows. Stitch counts are
				' divided by STG to show their length. The "0" format rounds the stitches, while
				' the trailing space in "0.0 " separates the length from UNITS.
				PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(BACKSTITCHES, "0") & " stitches (" & Format(BACKSTITCHES / STG, "0.0 ") & UNITS & ")")
				PrintLine(2)
				' An NF value not covered here prints no front trim directions under COLLARTYPE 5.
				Select Case NF
					Case 0, 3, 7, 8
						PrintLine(2, "Pullovers: Knit Front Neckline Trim")
						' A pullover front is one piece spanning both sides, hence
						' 2*FRONTSTITCHES; a cardigan gets one FRONTSTITCHES piece per side.
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(2 * FRONTSTITCHES, "0") & " stitches (" & Format(2 * FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
						PrintLine(2)
						PrintLine(2, "Cardigans: Knit Left and Right Side Front Neckline Trims ")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES, "0") & " stitches (" & Format(FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
					Case 1
						PrintLine(2, "Knit Left and Right Side Front Neckline Trims: ")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES, "0") & " stitches (" & Format(FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
						PrintLine(2, "Knit 2 Overlapping Placket Trim Inserts: ")
						PrintLine(2, "- " & Format(RWG * TABWIDE, "0") & " rows (" & Format(TABWIDE, "0.0 ") & UNITS & ") by " & Format(STG * TABLONG, "0") & " stitches (" & Format(TABLONG, "0.0 ") & UNITS & ")")
					Case 2
						PrintLine(2, "Knit Left and Right Side Front Neckline Trims: ")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES, "0") & " stitches (" & Format(FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
						PrintLine(2, "Knit Left and Right Side V-Cut Trims: ")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(STG * CUTLONG, "0") & " stitches (" & Format(CUTLONG, "0.0 ") & UNITS & ")")
					Case 4
						PrintLine(2, "Knit Front Neckline Trims for Left and Right Sides: ")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES, "0") & " stitches (" & Format(FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
					Case 5
						PrintLine(2, "Knit Left and Right Side Front Neckline Trims: ")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES, "0") & " stitches (" & Format(FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
						PrintLine(2, "Knit 2 Overlapping Placket Trim Inserts: ")
						PrintLine(2, "- " & Format(RWG * TABWIDE, "0") & " rows (" & Format(TABWIDE, "0.0 ") & UNITS & ") by " & Format(STG * TABLONG, "0") & " stitches (" & Format(TABLONG, "0.0 ") & UNITS & ")")
					Case 6
						PrintLine(2, "Pullovers: Knit Front Neckline Trim")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(2 * FRONTSTITCHES, "0") & " stitches (" & Format(2 * FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
						PrintLine(2)
						PrintLine(2, "Cardigans: Knit Left and Right Side Front Neckline Trims ")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES, "0") & " stitches (" & Format(FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
					Case 9
						PrintLine(2, "Pullovers: Knit Front Neckline Trim")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(2 * FRONTSTITCHES, "0") & " stitches (" & Format(2 * FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
						PrintLine(2)
						PrintLine(2, "Cardigans: Knit Left and Right Side Front Neckline Trims ")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES, "0") & " stitches (" & Format(FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
					Case 10
						PrintLine(2, "Knit Front Neckline Trims for Left and Right Sides: ")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES, "0") & " stitches (" & Format(FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
					Case 11
						PrintLine(2, "Knit 2 Front Side Trims: ")
						' Case 11 sizes the side trims from the NECKLONGF field and the bottom
						' trim from the full NECKWIDE. Their total, 2*STG*NECKLONGF +
						' STG*NECKWIDE, equals twice the FRONTSTITCHES computed above only when
						' NECKLONGF matches the text box value YF.
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(STG * NECKLONGF, "0") & " stitches (" & Format(NECKLONGF, "0.0 ") & UNITS & ")")
						PrintLine(2)
						PrintLine(2, "Knit Front Bottom Neckline Trim: ")
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(STG * NECKWIDE, "0") & " stitches (" & Format(NECKWIDE, "0.0 ") & UNITS & ")")
					Case 12
						PrintLine(2, "Knit Front Neckline Trim: ")
						' The trim spans the whole NECKWIDE, which is twice the per-side count
						' computed for case 12.
						PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(STG * NECKWIDE, "0") & " stitches (" & Format(NECKWIDE, "0.0 ") & UNITS & ")")
				End Select
			Case Else
		End Select
		' Directions for every collar type except 5; a type outside 0 to 8 prints nothing here.
		Select Case COLLARTYPE
			Case 0
				PrintLine(2, "Knit 2 Neckline Sections: ")
				' The one-piece hint appears only when the whole round (back plus both fronts) is
				' strictly below MAXNEEDLE; an equal count does not qualify.
				PrintLine(2, "- BACK : " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(BACKSTITCHES, "0") & " stitches (" & Format(BACKSTITCHES / STG, "0.0 ") & UNITS & ")")
				PrintLine(2, "- FRONT: " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(2 * FRONTSTITCHES, "0") & " stitches (" & Format(2 * FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
				If 2 * FRONTSTITCHES + BACKSTITCHES < MAXNEEDLE Then PrintLine(2, ".. Sections can be knitted in 1 piece with " & Format(BACKSTITCHES + 2 * FRONTSTITCHES, "0") & " stitches ..")
				PrintLine(2)
				PrintLine(2, "Start Collar from Neckline Edge.")
				' Case 0 splits the RWG*TRIMWIDE rows into sixths, giving two cycles of three
				' tension steps. Example: RWG 8 and TRIMWIDE 3 give 24 rows in bands 1-4, 5-8,
				' 9-12, 13-16, 17-20 and 21-24. When the band edges are fractional, each end is
				' rounded separately.
				PrintLine(2, "- Row " & Format(1, "0") & " to Row " & Format(RWG * TRIMWIDE / 6, "0") & " : Knit with swatch tension settings.")
				PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 1 / 6) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 2 / 6, "0") & " : Loosen swatch tension settings by 1 dot.")
				PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 2 / 6) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 3 / 6, "0") & " : Loosen swatch tension settings by 2 dots.")
				PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 3 / 6) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 4 / 6, "0") & " : Knit with original swatch tension settings.")
				PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 4 / 6) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 5 / 6, "0") & " : Loosen swatch tension settings by 1 dot.")
				PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 5 / 6) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 6 / 6, "0") & " : Loosen swatch tension settings by 2 dots.")
				PrintLine(2, "- Repeat for 2nd collar section.")
			Case 1
				PrintLine(2, "Knit 2 Neckline Sections: ")
				PrintLine(2, "- BACK : " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(BACKSTITCHES, "0") & " stitches (" & Format(BACKSTITCHES / STG, "0.0 ") & UNITS & ")")
				PrintLine(2, "- FRONT: " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(2 * FRONTSTITCHES, "0") & " stitches (" & Format(2 * FRONTSTITCHES / STG, "0.0 ") & UNITS & ")")
				If 2 * FRONTSTITCHES + BACKSTITCHES < MAXNEEDLE Then PrintLine(2, ".. Sections can be knitted in 1 piece with " & Format(BACKSTITCHES + 2 * FRONTSTITCHES, "0") & " stitches ..")
				PrintLine(2)
				PrintLine(2, "Start Collar from Neckline Edge.")
				' Case 1 keeps the first half at swatch tension and splits the second half into
				' quarters; with 24 rows the bands are 1-12, 13-18 and 19-24.
				PrintLine(2, "- Row " & Format(1, "0") & " to Row " & Format(RWG * TRIMWIDE / 2, "0") & " : Knit with swatch tension settings.")
				PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 2 / 4) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 3 / 4, "0") & " : Loosen swatch tension settings by 1 dot.")
				PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 3 / 4) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 4 / 4, "0") & " : Loosen swatch tension settings by 2 dots.")
				PrintLine(2, "- Repeat for 2nd collar section.")
			Case 2, 4
				' Types 2 and 4 share this block. Only the first-half line differs: type 2
				' increases stitches, type 4 keeps plain tension. Both print the same decreases.
				If 2 * FRONTSTITCHES + BACKSTITCHES < MAXNEEDLE Then
					PrintLine(2, "Knit Collar in 1 Section: ")
					PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") starting with " & Format(2 * FRONTSTITCHES + BACKSTITCHES, "0") & " stitches (" & Format((2 * FRONTSTITCHES + BACKSTITCHES) / STG, "0.0 ") & UNITS & ")")
					PrintLine(2)
					PrintLine(2, "Start Collar from Neckline Edge.")
					If COLLARTYPE = 4 Then
						PrintLine(2, "- Row " & Format(1, "0") & " to Row " & Format(RWG * TRIMWIDE / 2, "0") & " : Knit with swatch tension settings.")
					End If
					If COLLARTYPE = 2 Then
						' The increase per side is a quarter of the collar width in stitches. The
						' two decrease steps take one third and two thirds of it, so before
						' rounding the shaping returns to the starting width. Example: STG 6,
						' TRIMWIDE 4, RWG 6 give 24 rows: +6 over rows 1-12, -2 over rows 13-20,
						' -4 over rows 21-24.
						PrintLine(2, "- Row " & Format(1, "0") & " to Row " & Format(RWG * TRIMWIDE / 2, "0") & " : EVENLY INCREASE " & Format(STG * (TRIMWIDE / 4), "0") & " stitches on both sides.")
					End If
					' Each later row range is printed twice, once for the tension change and once
					' for the decrease worked over the same rows.
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE / 2) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 5 / 6, "0") & " : Tighten swatch tension setting by 1 dot.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE / 2) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 5 / 6, "0") & " : EVENLY DECREASE " & Format(STG * (TRIMWIDE / 4) * 1 / 3, "0") & " stitches on both sides.")
					PrintLine(2, "- Row " & Format(((RWG * TRIMWIDE * 5 / 6) + 1), "0") & " to Row " & Format(RWG * TRIMWIDE, "0") & " : Tighten swatch tension by another dot.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 5 / 6) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE, "0") & " : EVENLY DECREASE " & Format(STG * (TRIMWIDE / 4) * 2 / 3, "0") & " stitches on both sides.")
				Else
					PrintLine(2, "Knit Collar in 2 Sections: ")
					' When the round does not fit under MAXNEEDLE, each half gets one front plus
					' half the back. All shaping moves to the right edge and is mirrored for the
					' second piece.
					PrintLine(2, "- LEFT : " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") starting with " & Format(FRONTSTITCHES + BACKSTITCHES / 2, "0") & " stitches (" & Format((FRONTSTITCHES + BACKSTITCHES / 2) / STG, "0.0 ") & UNITS & ")")
					PrintLine(2, "- RIGHT: " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") starting with " & Format(FRONTSTITCHES + BACKSTITCHES / 2, "0") & " stitches (" & Format((FRONTSTITCHES + BACKSTITCHES / 2) / STG, "0.0 ") & UNITS & ")")
					PrintLine(2)
					PrintLine(2, "Start Collar from Neckline Edge.")
					If COLLARTYPE = 4 Then
						PrintLine(2, "- Row " & Format(1, "0") & " to Row " & Format(RWG * TRIMWIDE / 2, "0") & " : Knit with swatch tension settings.")
					End If
					If COLLARTYPE = 2 Then
						PrintLine(2, "- Row " & Format(1, "0") & " to Row " & Format(RWG * TRIMWIDE / 2, "0") & " : EVENLY INCREASE " & Format(STG * (TRIMWIDE / 4), "0") & " stitches on right edge.")
					End If
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE / 2) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 5 / 6, "0") & " : Tighten swatch tension setting by 1 dot.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE / 2) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 5 / 6, "0") & " : EVENLY DECREASE " & Format(STG * (TRIMWIDE / 4) * 1 / 3, "0") & " stitches on right edge.")
					PrintLine(2, "- Row " & Format(((RWG * TRIMWIDE * 5 / 6) + 1), "0") & " to Row " & Format(RWG * TRIMWIDE, "0") & " : Tighten swatch tension by another dot.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 5 / 6) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE, "0") & " : EVENLY DECREASE " & Format(STG * (TRIMWIDE / 4) * 2 / 3, "0") & " stitches on right edge.")
					PrintLine(2, "- Knit 2nd collar section with shaping on left edge.")
				End If
			Case 3
				' Case 3 is a straight piece with no shaping, using either the whole round or two
				' halves.
				If 2 * FRONTSTITCHES + BACKSTITCHES < MAXNEEDLE Then
					PrintLine(2, "Knit Collar in 1 Section: ")
					PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(2 * FRONTSTITCHES + BACKSTITCHES, "0") & " stitches (" & Format((2 * FRONTSTITCHES + BACKSTITCHES) / STG, "0.0 ") & UNITS & ")")
				Else
					PrintLine(2, "Knit Collar in 2 Sections: ")
					PrintLine(2, "- LEFT : " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES + BACKSTITCHES / 2, "0") & " stitches (" & Format((FRONTSTITCHES + BACKSTITCHES / 2) / STG, "0.0 ") & UNITS & ")")
					PrintLine(2, "- RIGHT: " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES + BACKSTITCHES / 2, "0") & " stitches (" & Format((FRONTSTITCHES + BACKSTITCHES / 2) / STG, "0.0 ") & UNITS & ")")
				End If
				PrintLine(2)
				PrintLine(2, "Start Collar from Neckline Edge.")
				' The tension steps are the same as case 1: the first half plain, then two
				' quarters, each one dot looser.
				PrintLine(2, "- Row " & Format(1, "0") & " to Row " & Format(RWG * TRIMWIDE / 2, "0") & " : Knit with swatch tension settings.")
				PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 2 / 4) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 3 / 4, "0") & " : Loosen swatch tension settings by 1 dot.")
				PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 3 / 4) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 4 / 4, "0") & " : Loosen swatch tension settings by 2 dots.")
				PrintLine(2, "- Repeat for 2nd collar section.")
			Case 6
				'===========================================================================================================
				'   SIMPLE COLLAR: 1 FLAT PANEL OR TRIM FOR EITHER TWO FRONTNECK OR LEFT-RIGHT PIECE LENGTHS, W=3"
				'   Front Only Collar:
				'	LEFT  = FRONTSTITCHES
				'	RIGHT = BACKSTITCHES/2 + FRONTSTITCHES
				'   Separate Back & Front Collar:
				'	BACK  = BACKSTITCHES [NECKLINELENGTH = BACKNECKLINELENGTH]
				'	FRONT = [FRONTNECKLINELENGTH = 0.3*BACKNECKLINELENGTH]
				'===========================================================================================================
				FRONTSTITCHES = 0.3 * BACKSTITCHES
				' FRONTSTITCHES has just been overwritten with 0.3 of the back count, so every
				' count in this case uses that ratio instead of the front curve. The field keeps
				' the new value after this method returns. Example: 40 back stitches give 12 per
				' front and a 64-stitch round.
				PrintLine(2, "==> Select and Print Separate Generic Neckline Trim.")
				PrintLine(2, "... Join Trim to Neckline before Adding Collar.")
				PrintLine(2)

				If 2 * FRONTSTITCHES + BACKSTITCHES < MAXNEEDLE Then
					PrintLine(2, "Knit Collar in 1 Section: ")
					PrintLine(2, "- " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(2 * FRONTSTITCHES + BACKSTITCHES, "0") & " stitches (" & Format((2 * FRONTSTITCHES + BACKSTITCHES) / STG, "0.0 ") & UNITS & ")")
					PrintLine(2)
					PrintLine(2, "Start Collar from Neckline Edge.")
					PrintLine(2, "- Row " & Format(1, "0") & " to Row " & Format(RWG * TRIMWIDE / 3, "0") & " : Knit with swatch tension settings.")
					' Case 6 adds STG*CM/3 stitches per side in each third of the rows; with 24
					' rows the thirds are 1-8, 9-16 and 17-24. Each range appears twice, once for
					' tension and once for the increase.
					PrintLine(2, "- Row " & Format(1, "0") & " to Row " & Format(RWG * TRIMWIDE / 3, "0") & " : EVENLY INCREASE " & Format(STG * CM / 3, "0") & " stitches on both sides.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 1 / 3) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 2 / 3, "0") & " : Loosen swatch tension settings by 1 dot.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 1 / 3) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 2 / 3, "0") & " : EVENLY INCREASE " & Format(STG * CM / 3, "0") & " stitches on both sides.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 2 / 3) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE, "0") & " : Loosen swatch tension settings by 2 dots.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 2 / 3) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE, "0") & " : EVENLY INCREASE " & Format(STG * CM / 3, "0") & " stitches on both sides.")
				Else
					PrintLine(2, "Knit Collar in 2 Sections: ")
					PrintLine(2, "- LEFT : " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES + BACKSTITCHES / 2, "0") & " stitches (" & Format((FRONTSTITCHES + BACKSTITCHES / 2) / STG, "0.0 ") & UNITS & ")")
					PrintLine(2, "- RIGHT: " & Format(RWG * TRIMWIDE, "0") & " rows (" & Format(TRIMWIDE, "0.0 ") & UNITS & ") by " & Format(FRONTSTITCHES + BACKSTITCHES / 2, "0") & " stitches (" & Format((FRONTSTITCHES + BACKSTITCHES / 2) / STG, "0.0 ") & UNITS & ")")
					PrintLine(2)
					PrintLine(2, "Start Collar from Neckline Edge.")
					PrintLine(2, "- Row " & Format(1, "0") & " to Row " & Format(RWG * TRIMWIDE / 3, "0") & " : Knit with swatch tension settings.")
					PrintLine(2, "- Row " & Format(1, "0") & " to Row " & Format(RWG * TRIMWIDE / 3, "0") & " : EVENLY INCREASE " & Format(STG * CM / 3, "0") & " stitches on right edge.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 1 / 3) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 2 / 3, "0") & " : Loosen swatch tension settings by 1 dot.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 1 / 3) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE * 2 / 3, "0") & " : EVENLY INCREASE " & Format(STG * CM / 3, "0") & " stitches on right edge.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 2 / 3) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE, "0") & " : Loosen swatch tension settings by 2 dots.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 2 / 3) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE, "0") & " : EVENLY INCREASE " & Format(STG * CM / 3, "0") & " stitches on right edge.")
					PrintLine(2, "- Knit 2nd collar section with shaping on left edge.")
				End If
			Case 7
				' Case 7 casts on the full round and removes FRONTSTITCHES/3 per side in each
				' third. That is one front per side in total, leaving exactly BACKSTITCHES to cast
				' off. Example: 30 front and 40 back stitches cast on 100, lose 10 per side per
				' third, and end at 40.
				If 2 * FRONTSTITCHES + BACKSTITCHES < MAXNEEDLE Then
					PrintLine(2, "Knit Collar in 1 Section: (" & Format(2 * FRONTSTITCHES + BACKSTITCHES, "0") & " sts = " & Format((2 * FRONTSTITCHES + BACKSTITCHES) / STG, "0.0 ") & UNITS & ")")
					PrintLine(2)
					PrintLine(2, "Start Collar from Neckline Edge: ")
					PrintLine(2, "- Row " & Format(1, "0") & " : Cast on " & Format(2 * FRONTSTITCHES + BACKSTITCHES, "0") & " sts at swatch tension settings.")
					PrintLine(2, "..... EVENLY DECREASE " & Format(FRONTSTITCHES / 3, "0") & " sts on BOTH SIDES over " & Format(RWG * TRIMWIDE / 3, "0") & " rows.")
					' Tension is loosened by two dots for the middle third, then set to one dot
					' above swatch tension for the last third.
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE / 3) + 1, "0") & ": Adjust to swatch tension settings +2 dots.")
					PrintLine(2, "..... EVENLY DECREASE " & Format(FRONTSTITCHES / 3, "0") & " sts on BOTH SIDES over " & Format(RWG * TRIMWIDE / 3, "0") & " rows.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 2 / 3) + 1, "0") & ": Adjust to swatch tension settings +1 dot.")
					PrintLine(2, "..... EVENLY DECREASE " & Format(FRONTSTITCHES / 3, "0") & " sts on BOTH SIDES over remaining rows.")
					PrintLine(2, "- Row " & Format(RWG * TRIMWIDE, "0") & ": Cast off the remaining " & Format(BACKSTITCHES, "0") & " stitches (" & Format(BACKSTITCHES / STG, "0.0 ") & UNITS & ").")
				Else
					PrintLine(2, "Knit Collar in 2 Sections: ")
					PrintLine(2)
					' Each half starts with one front plus half the back. Removing one front from
					' the right side leaves half the back for the cast-off, and the second piece
					' mirrors this on the left.
					PrintLine(2, "Start First Collar Trim: (" & Format(FRONTSTITCHES + BACKSTITCHES / 2, "0") & " sts = " & Format((FRONTSTITCHES + BACKSTITCHES / 2) / STG, "0.0 ") & UNITS & ")")
					PrintLine(2, "- Row " & Format(1, "0") & " : Cast on " & Format(FRONTSTITCHES + BACKSTITCHES / 2, "0") & " sts at swatch tension settings.")
					PrintLine(2, "..... EVENLY DECREASE " & Format(FRONTSTITCHES / 3, "0") & " sts on RIGHT SIDE over " & Format(RWG * TRIMWIDE / 3, "0") & " rows.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE / 3) + 1, "0") & ": Adjust to swatch tension settings +2 dots.")
					PrintLine(2, "..... EVENLY DECREASE " & Format(FRONTSTITCHES / 3, "0") & " sts on RIGHT SIDE over " & Format(RWG * TRIMWIDE / 3, "0") & " rows.")
					PrintLine(2, "- Row " & Format((RWG * TRIMWIDE * 2 / 3) + 1, "0") & ": Adjust to swatch tension settings +1 dot.")
					PrintLine(2, "..... EVENLY DECREASE " & Format(FRONTSTITCHES / 3, "0") & " sts on RIGHT SIDE over remaining rows.")
					PrintLine(2, "- Row " & Format(RWG * TRIMWIDE, "0") & ": Cast off the remaining " & Format(BACKSTITCHES / 2, "0") & " stitches.")
					PrintLine(2, "REVERSE decreases to other side for second collar trim piece.")
				End If
			Case 8
				PrintLine(2, "Knit Collar in 3 Sections: ")
				PrintLine(2)
				PrintLine(2, "BACK (Start Collar from Outer Edge)")
				' The back panel is the back plus both fronts, less the two lapel edges, plus one
				' STG per side that the notch decreases remove. Example: 40 back, 30 front,
				' HYPOTENUSE 25 and STG 5 give a cast-on of 40 + 10 + 10 = 60 and a cast-off of
				' 50.
				PrintLine(2, "- Row " & Format(1, "0") & " : Cast on " & Format(BACKSTITCHES + 2 * (FRONTSTITCHES - HYPOTENUSE) + 2 * STG, "0") & " sts (" & Format((BACKSTITCHES + 2 * (FRONTSTITCHES - HYPOTENUSE) + 2 * STG) / STG, "0.0 ") & UNITS & ")")
				' Plain rows fill the depth not taken by the notch; the notch decreases then run
				' over the last RWG*LAPELNOTCH rows, ending at RWG*TRIMWIDE.
				PrintLine(2, "..... Knit " & Format(BACKSTITCHES + 2 * (FRONTSTITCHES - HYPOTENUSE) + 2 * STG, "0") & " sts for " & Format(RWG * (TRIMWIDE - LAPELNOTCH), "0") & " rows.")
				PrintLine(2, "- Row " & Format((RWG * (TRIMWIDE - LAPELNOTCH)) + 1, "0") & " to Row " & Format(RWG * TRIMWIDE, "0"))
				PrintLine(2, "..... EVENLY DECREASE " & Format(STG, "0") & " sts on BOTH SIDES over " & Format(RWG * LAPELNOTCH, "0") & " rows.")
				PrintLine(2, "- Row " & Format(RWG * TRIMWIDE, "0") & ": Cast off the remaining " & Format((BACKSTITCHES + 2 * (FRONTSTITCHES - HYPOTENUSE)), "0") & " stitches (" & Format((BACKSTITCHES + 2 * (FRONTSTITCHES - HYPOTENUSE)) / STG, "0.0 ") & UNITS & ").")
				PrintLine(2)
				PrintLine(2, "LAPELS: (Start Lapels from Outer Edge)")
				' Each lapel casts on its depth in stitches and decreases that whole count along
				' the right side over the rows of its width, ending with one stitch to cast off.
				PrintLine(2, "- Row " & Format(1, "0") & " : Cast on " & Format(STG * LAPELDEEP, "0") & " sts (" & Format(LAPELDEEP, "0.0 ") & UNITS & ")")
				PrintLine(2, "- Row " & Format(2, "0") & " to Row " & Format(RWG * LAPELWIDE, "0"))
				PrintLine(2, "..... EVENLY DECREASE " & Format(STG * LAPELDEEP, "0") & " sts on RIGHT SIDE over " & Format(RWG * LAPELWIDE, "0") & " rows.")
				PrintLine(2, "..... Use Short Rowing Technique for Smooth Lapel Decreases.")
				PrintLine(2, "- Row " & Format(RWG * LAPELWIDE, "0") & ": Cast off the last stitch.")
				PrintLine(2, "REVERSE decreases to other side for second lapel.")
				PrintLine(2)
				PrintLine(2, "Join Lapels to Back Collar Notches (Blue lines).")
		End Select
		PrintLine(2)
		'===================== PAGE NOTES ======================================
		PrintLine(2, "NOTES: ")
		PrintLine(2, "Collar and Trim Stitches Should Exceed Neckline Stitches ")
		PrintLine(2, "as Longer Neckline Depths Add Extra Length to Collar Trims.")
		PrintLine(2, "=> DOUBLE UP TRIM STITCHES AS NEEDED WHEN JOINING TO NECKLINE.")
		PrintLine(2)
		' BUTTONLENGTH runs from the neckline bottom down, so it subtracts the front neck depth
		' (the NECKLONGF field, not the text box). It also subtracts the placket, V-cut or KEYLONG
		' opening for that NF; NF 12 keeps the whole LENGTH.
		Select Case NF
			Case 1, 5
				BUTTONLENGTH = LENGTH - NECKLONGF - TABLONG
			Case 2
				BUTTONLENGTH = LENGTH - NECKLONGF - CUTLONG
			Case 3
				BUTTONLENGTH = LENGTH - NECKLONGF - KEYLONG
			Case 12
				BUTTONLENGTH = LENGTH
			Case Else
				BUTTONLENGTH = LENGTH - NECKLONGF
		End Select
		PrintLine(2, "CARDIGAN BUTTONHOLE TRIMS (NECKLINE BOTTOM TO GARMENT BOTTOM)")
		PrintLine(2, "=============================================================")
		PrintLine(2)
		PrintLine(2, "IF BUTTONHOLE TRIM IS KNITTED SIDEWAYS:")
		' Sideways, the trim length is counted in stitches despite the field's name. The end holes
		' sit STG*CM in from each end, and interior holes at fractions of the span between them.
		' Example: STG 5, CM 1 and length 20 give 100 stitches, end holes at 5 and 95, and a span
		' of 90.
		BUTTONROWS = STG * BUTTONLENGTH
		PrintLine(2, "Trim Length = " & Format(BUTTONLENGTH, "0.0 ") & UNITS & " (" & Format(BUTTONROWS, "0") & " Stitches)")
		PrintLine(2, "Make First Buttonhole at Stitch " & Format(STG * CM, "0"))
		PrintLine(2, "Make Last Buttonhole at Stitch " & Format(BUTTONROWS - (STG * CM), "0"))
		PrintLine(2)
		' The fractions are about k/(n-1) for n buttons, so the holes are close to evenly spaced.
		' Example: 4 buttons add holes at 5 + 0.33*90 ≈ 35 and 5 + 0.67*90 ≈ 65. The "0 " format
		' leaves a space between the printed numbers.
		PrintLine(2, "For 3 Buttons: Add 1 Hole at Stitch " & Format(BUTTONROWS / 2, "0"))
		PrintLine(2, "For 4 Buttons: Add 2 Holes at Sts " & Format(STG * CM + 0.33 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.67 * (BUTTONROWS - 2 * STG * CM), "0"))
		PrintLine(2, "For 5 Buttons: Add 3 Holes at Sts " & Format(STG * CM + 0.25 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(BUTTONROWS / 2, "0 ") & Format(STG * CM + 0.75 * (BUTTONROWS - 2 * STG * CM), "0"))
		PrintLine(2, "For 6 Buttons: Add 4 Holes at Sts " & Format(STG * CM + 0.2 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.4 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.6 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.8 * (BUTTONROWS - 2 * STG * CM), "0"))
		PrintLine(2, "For 7 Buttons: Add 5 Holes at Sts " & Format(STG * CM + 0.17 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.33 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.5 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.67 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.83 * (BUTTONROWS - 2 * STG * CM), "0"))
		PrintLine(2, "For 8 Buttons: Add 6 Holes at Sts " & Format(STG * CM + 0.14 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.28 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.42 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.56 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.71 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.86 * (BUTTONROWS - 2 * STG * CM), "0"))
		PrintLine(2, "For 9 Buttons: Add 7 Holes at Sts " & Format(STG * CM + 0.125 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.25 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.375 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.5 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.625 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.75 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.875 * (BUTTONROWS - 2 * STG * CM), "0"))
		PrintLine(2, "For 10 Buttons: Add 8 Holes at Sts " & Format(STG * CM + 0.11 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.22 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.33 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.44 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.55 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.66 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.77 * (BUTTONROWS - 2 * STG * CM), "0 ") & Format(STG * CM + 0.88 * (BUTTONROWS - 2 * STG * CM), "0"))
		PrintLine(2)
		PrintLine(2)
		PrintLine(2, "IF BUTTONHOLE TRIM IS KNITTED LENGTHWISE:")
		' The same field is reused with RWG, so the lengthwise block counts rows; its formulas
		' mirror the sideways block with RWG in place of STG.
		BUTTONROWS = RWG * BUTTONLENGTH
		PrintLine(2, "Trim Length = " & Format(BUTTONLENGTH, "0.0 ") & UNITS & " (" & Format(BUTTONROWS, "0") & " Rows)")
		PrintLine(2, "Make First Buttonhole at Row " & Format(RWG * CM, "0"))
		PrintLine(2, "Make Last Buttonhole at Row " & Format(BUTTONROWS - (RWG * CM), "0"))
		PrintLine(2)
		PrintLine(2, "For 3 Buttons: Add 1 Hole at Row " & Format(BUTTONROWS / 2, "0"))
		PrintLine(2, "For 4 Buttons: Add 2 Holes at Rows " & Format(RWG * CM + 0.33 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.67 * (BUTTONROWS - 2 * RWG * CM), "0"))
		PrintLine(2, "For 5 Buttons: Add 3 Holes at Rows " & Format(RWG * CM + 0.25 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(BUTTONROWS / 2, "0 ") & Format(RWG * CM + 0.75 * (BUTTONROWS - 2 * RWG * CM), "0"))
		PrintLine(2, "For 6 Buttons: Add 4 Holes at Rows " & Format(RWG * CM + 0.2 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.4 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.6 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.8 * (BUTTONROWS - 2 * RWG * CM), "0"))
		PrintLine(2, "For 7 Buttons: Add 5 Holes at Rows " & Format(RWG * CM + 0.17 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.33 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.5 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.67 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.83 * (BUTTONROWS - 2 * RWG * CM), "0"))
		PrintLine(2, "For 8 Buttons: Add 6 Holes at Rows " & Format(RWG * CM + 0.14 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.28 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.42 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.56 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.71 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.86 * (BUTTONROWS - 2 * RWG * CM), "0"))
		PrintLine(2, "For 9 Buttons: Add 7 Holes at Rows " & Format(RWG * CM + 0.125 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.25 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.375 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.5 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.625 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.75 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.875 * (BUTTONROWS - 2 * RWG * CM), "0"))
		PrintLine(2, "For 10 Buttons: Add 8 Holes at Rows " & Format(RWG * CM + 0.11 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.22 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.33 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.44 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.55 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.66 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.77 * (BUTTONROWS - 2 * RWG * CM), "0 ") & Format(RWG * CM + 0.88 * (BUTTONROWS - 2 * RWG * CM), "0"))
		' Closing here ends the report and frees file number 2, so the file can be reopened for
		' reading below.
		FileClose(2)
		'===================== DISPLAY KNITTING DIRECTIONS ======================================
		FileOpen(2, "COLLARS.TXT", OpenMode.Input)
		' LineInput drops each line ending, so vbCrLf is added back as the lines are joined into
		' one string for the text box.
		While Not EOF(2)
			STR2 = LineInput(2)
			STR1 = STR1 & STR2 & vbCrLf
		End While
		RichTextBoxCollars.Text = STR1
		' Lets text be dragged into and out of the rich text box.
		RichTextBoxCollars.EnableAutoDragDrop = True
		FileClose(2)
		' CollarDraw runs last, after every shared field this method sets (any clamped LAPELDEEP,
		' HYPOTENUSE, or the case 6 FRONTSTITCHES) has its final value.
		Call CollarDraw()
	End Sub
End Class
