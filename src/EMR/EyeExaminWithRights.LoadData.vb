#Region "NameSpace"
Imports System.Web
Imports System.Web.UI
Imports Cylaza.Mediware.CAS.Domain
Imports Cylaza.Mediware.CAS.Core
Imports System.Data
Imports System.Web.UI.WebControls
Imports System.String
#End Region

Partial Public Class EyeExaminWithRights
    Inherits System.Web.UI.Page

#Region "LoadData"
    ''' <summary>
    ''' Fills the eye examination form from the saved record of the patient named in the request.
    ''' OPIP chooses the lookup: "OP" finds the row by VisitNo, pt_no and DoCode. Any other value
    ''' first loads the inpatient consultation from IPno, pt_no, DoCode, Admitdate, CvSlno and
    ''' TrSlno, then finds the row by its OpnKey. The method only sets controls and writes nothing
    ''' back. Errors are shown and logged rather than passed to the caller.
    ''' </summary>
    Sub LoadData()
        ' Only GetEyeExamination is ever called on this object, once per request, in whichever
        ' branch runs. Its second argument is an empty string in both calls, and the DataTable it
        ' returns replaces the empty one that dtbl starts with.
        Dim objSpectacle As New SpectacleBLL()
        ' Used for a single call, GetHospitalSettings, at the top of the Try. Nothing else in the
        ' method reads or calls it.
        Dim objSettingsbll As New SettingsBLL()
        ' The fresh instance is replaced by whatever GetHospitalSettings returns. Of those
        ' settings, only WebImagePath is read, and only when the saved row has a non-null
        ' EEC_DIPCHART. For every other field the settings have no effect on what the form shows.
        Dim objHosSetts As New HospitalSettingsDto
        ' Starts empty; each branch replaces it with the lookup result, and the row count test
        ' below is the only check made on it.
        Dim dtbl As DataTable = New DataTable
        ' Replaced only in the inpatient branch; the outpatient path never reads it. If
        ' GetIPConsultation returns Nothing, reading OpnKey for the filter raises
        ' NullReferenceException, and the Catch shows the same load error as any other failure.
        Dim objIPconsult As New IPConsultDto
        ' Provides the consultation lookup whose OpnKey ties an inpatient request to its
        ' examination row.
        Dim objIPBLL As New IPConsultBLL()

        ' Everything from the settings read to the last field shares this Try. A bad admission
        ' date, a missing column or an unknown list value all end filling at that point and show
        ' the same message. Fields already assigned keep their values.
        Try
            ' Settings are read before either lookup because the diplopia chart path further down
            ' is built from them. A failure here reaches the catch before any query runs.
            objHosSetts = objSettingsbll.GetHospitalSettings()

            ' Any OPIP value other than exactly "OP", including a missing one, takes the inpatient
            ' branch and therefore needs a parseable Admitdate.
            If Request("OPIP") = "OP" Then
                ' Quotes in each parameter are doubled so the value stays inside its quoted
                ' literal in the filter. Strings.Replace returns Nothing for a missing or empty
                ' parameter, and + joins Nothing as empty text. An absent VisitNo, pt_no or DoCode
                ' therefore becomes '' in the filter instead of raising an error. DO_CODE carries
                ' the eye_examination prefix so the condition names that table's column.
                dtbl = objSpectacle.GetEyeExamination("VSC_SLNO='" + Strings.Replace(Request("VisitNo"), "'", "''") + "' AND PT_NO='" + Strings.Replace(Request("pt_no"), "'", "''") + "' AND eye_examination.DO_CODE='" + Strings.Replace(Request("DoCode"), "'", "''") + "'", "")
            Else
                ' Declared inside the Else block, so it exists only on the inpatient path. After a
                ' successful ConvertToDate it holds the parsed admission date and is passed as the
                ' fourth argument to GetIPConsultation. Because the pattern reads the middle part
                ' as the month, a middle part of 13 fails the parse and leads to the throw.
                Dim dtAdmdate As Date
                ' Admitdate must follow dd/MM/yyyy: day and month as two digits, year as four,
                ' separated by slashes. A value that does not parse throws here, which the catch
                ' turns into the load error, so no field is filled.
                If Not objGenFun.ConvertToDate(Request("Admitdate"), dtAdmdate, "dd/MM/yyyy") Then
                    ' The message "Invalid Admit Date" reaches only the log entry written in the
                    ' Catch; the user sees the generic load error. The throw happens before
                    ' GetIPConsultation, so neither lookup runs for a bad date, and dtbl stays the
                    ' empty table it started as.
                    Throw New Exception("Invalid Admit Date")
                End If
                ' IPno, pt_no, DoCode, CvSlno and TrSlno are passed exactly as read from the
                ' request, with no quote doubling and no check for missing values. The seventh
                ' argument is Date.MinValue on every call. Only OpnKey from the result is used
                ' afterwards.
                objIPconsult = objIPBLL.GetIPConsultation(Request("IPno"), Request("pt_no"), Request("DoCode"), dtAdmdate, Request("CvSlno"), Request("TrSlno"), Date.MinValue)
                ' OpnKey goes into the filter bare, without quotes, while IPno is quoted and has
                ' its quotes doubled as in the outpatient filter. PAT_TYPE='I' limits the match to
                ' rows marked with that type. Only OpnKey is taken from the consultation object.
                dtbl = objSpectacle.GetEyeExamination("OPN_KEY=" & objIPconsult.OpnKey & " and PAT_TYPE='I' and IP_NO='" & Strings.Replace(Request("IPno"), "'", "''") & "'", "")
            End If

            ' Only the first row is read: further matching rows are ignored. An empty result
            ' leaves every control, hidMode and hdnChanged at their page values. Every Item lookup
            ' below must name a column in the result set, because DataRow throws ArgumentException
            ' on an unknown name. All assignments share one Try, so such a throw stops the rest of
            ' the form from filling and shows the load error.
            If dtbl.Rows.Count > 0 Then
                ' hidMode becomes "E" only when a saved row exists. Without one it keeps the value
                ' the page gave it.
                hidMode.Value = "E"

                ' Column names are written as both eec_ and EEC_. Either form finds the column
                ' because DataTable name lookup falls back to a case-insensitive match. That only
                ' holds while no two columns differ by case alone. The DBNull test comes first on
                ' every column because converting DBNull to a string throws InvalidCastException.
                ' A null column leaves the control at its default rather than clearing it.
                If Not IsDBNull(dtbl.Rows(0).Item("eec_covertestleft")) Then
                    ' When a DropDownList already has items, setting SelectedValue to a value not
                    ' among them throws ArgumentOutOfRangeException. A stored code missing from
                    ' any list used with SelectedValue therefore ends loading at that point, and
                    ' every later field stays at its default.
                    ddlcovertestL.SelectedValue = dtbl.Rows(0).Item("eec_covertestleft")
                End If

                ' hidEyeCode receives the row's eye_code and is left unchanged when the column is
                ' null.
                If Not IsDBNull(dtbl.Rows(0).Item("eye_code")) Then
                    ' eye_code is one of the few columns here without an eec_ or EEN_ prefix.
                    ' Neither lookup filter uses it, so the hidden field carries the row's value
                    ' back with the form rather than steering which row is loaded.
                    hidEyeCode.Value = dtbl.Rows(0).Item("eye_code")
                End If


                ' The right-eye cover test list follows the same rule as the left one above: a
                ' stored code must already be an item of ddlcovertestR, or loading stops at this
                ' assignment.
                If Not IsDBNull(dtbl.Rows(0).Item("eec_covertestright")) Then
                    ' The list match compares the whole text, so a stored code with a trailing
                    ' space, such as "2 " against an item "2", is not found.
                    ddlcovertestR.SelectedValue = dtbl.Rows(0).Item("eec_covertestright")
                End If

                ' The ocular movement lists pair left with left and right with right, like the
                ' cover test lists. The free-text movement columns loaded further down go to
                ' separate inputs and do not affect these lists.
                If Not IsDBNull(dtbl.Rows(0).Item("eec_occumoveleft")) Then
                    ddlocularmoveL.SelectedValue = dtbl.Rows(0).Item("eec_occumoveleft")
                End If

                ' If the left list above threw, this right-eye value is never reached, so a bad
                ' stored left code leaves the right list at its default as well.
                If Not IsDBNull(dtbl.Rows(0).Item("eec_occumoveright")) Then
                    ddlocularmoveR.SelectedValue = dtbl.Rows(0).Item("eec_occumoveright")
                End If


                ' The pupil reaction lists take eec_pupreaction columns. The EEC_pupilReac text
                ' columns at the very end are different columns feeding different inputs.
                If Not IsDBNull(dtbl.Rows(0).Item("eec_pupreactionleft")) Then
                    ddlpupilreactionL.SelectedValue = dtbl.Rows(0).Item("eec_pupreactionleft")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pupreactionright")) Then
                    ddlpupilReactionR.SelectedValue = dtbl.Rows(0).Item("eec_pupreactionright")
                End If

                ' Spectacle power columns ending od go to R controls and os to L. Sphere and
                ' cylinder go into hidden fields, axis into its own input, and the fourth value
                ' into a list. The same four-way split repeats below for subjective correction,
                ' PMT and accommodation.
                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgpodsph")) Then
                    ' Assigning the Object returned by Item to a String Value compiles only with
                    ' Option Strict Off, and the conversion happens at run time. If the column is
                    ' decimal with scale 2, a stored 1.5 therefore arrives as "1.50", not "1.5".
                    hdntxtsphPowerR.Value = dtbl.Rows(0).Item("eec_pgpodsph")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgpodcyl")) Then
                    ' Sphere and cylinder end up only in hidden fields. Nothing in this method
                    ' copies them into visible boxes, so anything that displays them has to read
                    ' these hidden values.
                    hdntxtcylpowerR.Value = dtbl.Rows(0).Item("eec_pgpodcyl")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgpodaxis")) Then
                    ' The axis goes straight to a visible input with no range check here. Whatever
                    ' was stored, whether 0, 90 or 180, appears unchanged.
                    txtaxispowerR.Value = dtbl.Rows(0).Item("eec_pgpodaxis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgpod4")) Then
                    ' Of the four spectacle values for the right eye, only this fourth one is
                    ' bound to a list. It alone of the four can stop the load when its stored code
                    ' is not an item.
                    ddlvisionpowerR.SelectedValue = dtbl.Rows(0).Item("eec_pgpod4")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgpossph")) Then
                    ' VB identifiers ignore case, so hdntxtsphpowerL here and hdntxtsphPowerR
                    ' above name their fields regardless of capitalisation. The column names
                    ' themselves are matched through the DataTable lookup.
                    hdntxtsphpowerL.Value = dtbl.Rows(0).Item("eec_pgpossph")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgposcyl")) Then
                    hdntxtcylpowerL.Value = dtbl.Rows(0).Item("eec_pgposcyl")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgposaxis")) Then
                    ' The left axis goes to txtaxispowerL, the counterpart of txtaxispowerR; no
                    ' conversion is made beyond turning the stored value into text.
                    txtaxispowerL.Value = dtbl.Rows(0).Item("eec_pgposaxis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgpos4")) Then
                    ' As on the right, the fourth left value is the only list in this group and is
                    ' held to the list rule.
                    ddlvisionpowerL.SelectedValue = dtbl.Rows(0).Item("eec_pgpos4")
                End If

                ' Unaided acuity: suffix 1 fills the sph list and suffix 2 the cyl list for each
                ' eye, and the ph columns fill the PH lists. All of these are lists, so each
                ' stored value must be one of their items.
                If Not IsDBNull(dtbl.Rows(0).Item("eec_uavod1")) Then
                    ' Every target in the unaided group is a list, so this block has six
                    ' assignments at which an unlisted stored code can end the load.
                    ddlvisionunaidedsphR.SelectedValue = dtbl.Rows(0).Item("eec_uavod1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_uavod2")) Then
                    ddlvisionunaidedcylR.SelectedValue = dtbl.Rows(0).Item("eec_uavod2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_uavos1")) Then
                    ' Left-eye unaided values mirror the right: os1 to the left sph list and os2
                    ' to the left cyl list.
                    ddlvisionunaidedsphL.SelectedValue = dtbl.Rows(0).Item("eec_uavos1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_uavos2")) Then
                    ddlvisionunaidedcylL.SelectedValue = dtbl.Rows(0).Item("eec_uavos2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_phod")) Then
                    ' The pinhole columns eec_phod and eec_phos carry no number suffix, unlike the
                    ' sph and cyl columns above them. They map od to R and os to L.
                    ddlvisionunaidedPHR.SelectedValue = dtbl.Rows(0).Item("eec_phod")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_phos")) Then
                    ddlvisionunaidedPHL.SelectedValue = dtbl.Rows(0).Item("eec_phos")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionodsph")) Then
                    ' Subjective correction repeats the spectacle layout column for column, with
                    ' subcorrection in place of pgp. Sphere and cylinder go to hidden fields, the
                    ' axis to txtaxisSCR, and the bare od column to ddlvisionSCR.
                    hdntxtsphSCR.Value = dtbl.Rows(0).Item("eec_subcorrectionodsph")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionodcyl")) Then
                    hdntxtcylSCR.Value = dtbl.Rows(0).Item("eec_subcorrectionodcyl")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionodaxis")) Then
                    txtaxisSCR.Value = dtbl.Rows(0).Item("eec_subcorrectionodaxis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionod")) Then
                    ' eec_subcorrectionod, with no sph, cyl or axis suffix, is the value sent to
                    ' the list. It is therefore the column in this group that must match one of
                    ' ddlvisionSCR's items.
                    ddlvisionSCR.SelectedValue = dtbl.Rows(0).Item("eec_subcorrectionod")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionossph")) Then
                    hdntxtsphSCL.Value = dtbl.Rows(0).Item("eec_subcorrectionossph")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionoscyl")) Then
                    hdntxtcylSCL.Value = dtbl.Rows(0).Item("eec_subcorrectionoscyl")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionosaxis")) Then
                    ' The left subjective axis is written to txtaxisSCL. The DIAL left subjective
                    ' axis further down goes to txtaxisSCLtxtaxisSCL, a different control, so the
                    ' two do not overwrite each other.
                    txtaxisSCL.Value = dtbl.Rows(0).Item("eec_subcorrectionosaxis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionos")) Then
                    ddlvisionSCL.SelectedValue = dtbl.Rows(0).Item("eec_subcorrectionos")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtodsph")) Then
                    ' PMT uses the same suffixes as the groups before it. Both lookup branches
                    ' feed this one code path, so any column added to this group must exist in the
                    ' result of both the outpatient and the inpatient query.
                    hdntxtsphPmtR.Value = dtbl.Rows(0).Item("eec_pmtodsph")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtodcyl")) Then
                    hdntxtcylPmtR.Value = dtbl.Rows(0).Item("eec_pmtodcyl")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtodaxis")) Then
                    txtaxisPmtR.Value = dtbl.Rows(0).Item("eec_pmtodaxis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtod")) Then
                    ' ddlvisionPmtR is held to the list rule; a failure here leaves every PMT and
                    ' accommodation field after it at its default.
                    ddlvisionPmtR.SelectedValue = dtbl.Rows(0).Item("eec_pmtod")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtossph")) Then
                    hdntxtsphPmtL.Value = dtbl.Rows(0).Item("eec_pmtossph")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtoscyl")) Then
                    hdntxtcylPmtL.Value = dtbl.Rows(0).Item("eec_pmtoscyl")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtosaxis")) Then
                    txtaxisPmtL.Value = dtbl.Rows(0).Item("eec_pmtosaxis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtos")) Then
                    ddlvisionPmtL.SelectedValue = dtbl.Rows(0).Item("eec_pmtos")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_accodsph")) Then
                    ' Accommodation is the fourth copy of the layout. Across spectacle,
                    ' subjective, PMT and accommodation there are sixteen hidden sphere and
                    ' cylinder fields, eight axis inputs and eight acuity lists.
                    hdntxtsphAccR.Value = dtbl.Rows(0).Item("eec_accodsph")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_accodcyl")) Then
                    hdntxtcylAccR.Value = dtbl.Rows(0).Item("eec_accodcyl")
                End If


                If Not IsDBNull(dtbl.Rows(0).Item("eec_accodaxis")) Then
                    txtaxisAccR.Value = dtbl.Rows(0).Item("eec_accodaxis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_accod")) Then
                    ' ddlvisionAccR takes the bare eec_accod value, matching how the other groups
                    ' send the unsuffixed column to their list.
                    ddlvisionAccR.SelectedValue = dtbl.Rows(0).Item("eec_accod")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_accossph")) Then
                    hdntxtsphAccL.Value = dtbl.Rows(0).Item("eec_accossph")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_accoscyl")) Then
                    hdntxtcylAccL.Value = dtbl.Rows(0).Item("eec_accoscyl")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_accosaxis")) Then
                    txtaxisAccL.Value = dtbl.Rows(0).Item("eec_accosaxis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_accos")) Then
                    ' ddlvisionAccL is the last of the eight acuity lists in the four refraction
                    ' groups.
                    ddlvisionAccL.SelectedValue = dtbl.Rows(0).Item("eec_accos")
                End If


                ' Duration is stored in two columns: suffix 1 goes to the text input and suffix 2
                ' to the select.
                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgduration1")) Then
                    ' The two duration columns are read independently. A null in one leaves its
                    ' control at its default while the other is still set.
                    txtpgduration.Value = dtbl.Rows(0).Item("eec_pgduration1")
                End If


                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgduration2")) Then
                    ' This select is set through Value, not SelectedValue, so the DropDownList
                    ' rule noted near the top does not describe it. What an unlisted stored value
                    ' does here depends on this control's own type.
                    ddlPgduration.Value = dtbl.Rows(0).Item("eec_pgduration2")
                End If

                ' Add columns follow one rule throughout: suffix 1 goes to a hidden field, suffix
                ' 2 to a list. The same holds for the subjective, PMT and accommodation adds
                ' below.
                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgpaddod1")) Then
                    ' The add value goes to a hidden field while its paired list takes suffix 2.
                    ' The pair is not checked for consistency, so a hidden value with a null list
                    ' column, or the reverse, is loaded as stored.
                    hdntxtaddPGPR.Value = dtbl.Rows(0).Item("eec_pgpaddod1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgpaddod2")) Then
                    ' ddladdPGPR is the first of eight add lists across the four groups, one per
                    ' eye per group, each bound by the list rule.
                    ddladdPGPR.SelectedValue = dtbl.Rows(0).Item("eec_pgpaddod2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgpaddos1")) Then
                    hdntxtaddPGPL.Value = dtbl.Rows(0).Item("eec_pgpaddos1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pgpaddos2")) Then
                    ddladdPGPL.SelectedValue = dtbl.Rows(0).Item("eec_pgpaddos2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_drugdialation")) Then
                    ' The dilation drug text depends on no other field. Its place in the sequence
                    ' matters only for partial loads: it is filled if every assignment before it
                    ' succeeded, whatever happens after.
                    txtdrugfordilation.Value = dtbl.Rows(0).Item("eec_drugdialation")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionaddod1")) Then
                    hdntxtaddSCR.Value = dtbl.Rows(0).Item("eec_subcorrectionaddod1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionaddod2")) Then
                    ' ddladdSCR takes the suffix 2 subjective add. A stored code missing from its
                    ' items stops the load before the left subjective add is read.
                    ddladdSCR.SelectedValue = dtbl.Rows(0).Item("eec_subcorrectionaddod2")
                End If


                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionaddos1")) Then
                    hdntxtaddSCL.Value = dtbl.Rows(0).Item("eec_subcorrectionaddos1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_subcorrectionaddos2")) Then
                    ddladdSCL.SelectedValue = dtbl.Rows(0).Item("eec_subcorrectionaddos2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtaddod1")) Then
                    ' The PMT add pair for the right eye splits like the others: a hidden field
                    ' for suffix 1 here and ddladdPMTR for suffix 2.
                    hdntxtaddPMTR.Value = dtbl.Rows(0).Item("eec_pmtaddod1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtaddod2")) Then
                    ddladdPMTR.SelectedValue = dtbl.Rows(0).Item("eec_pmtaddod2")
                End If


                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtaddos1")) Then
                    hdntxtaddPMTL.Value = dtbl.Rows(0).Item("eec_pmtaddos1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_pmtaddos2")) Then
                    ddladdPMTL.SelectedValue = dtbl.Rows(0).Item("eec_pmtaddos2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_accaddod1")) Then
                    ' The accommodation add for the right eye fills hdntxtaddAccR, which is
                    ' unrelated to the hdntxtaddAccRDial field filled later from a DIAL column.
                    hdntxtaddAccR.Value = dtbl.Rows(0).Item("eec_accaddod1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_accaddod2")) Then
                    ddladdAccR.SelectedValue = dtbl.Rows(0).Item("eec_accaddod2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_accaddos1")) Then
                    hdntxtaddAccL.Value = dtbl.Rows(0).Item("eec_accaddos1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_accaddos2")) Then
                    ' ddladdAccL closes the eight add lists; after it only text inputs and selects
                    ' set through Value follow until the anterior chamber lists.
                    ddladdAccL.SelectedValue = dtbl.Rows(0).Item("eec_accaddos2")
                End If

                ' Pressure columns split the same way, 1 to text and 2 to the select, with no zero
                ' check, so a stored 0 is shown.
                If Not IsDBNull(dtbl.Rows(0).Item("eec_iopatod1")) Then
                    ' For a numeric column, the text shown is the value's string form, for example
                    ' 18 becomes "18". A text column is copied character for character, spaces
                    ' included.
                    txtATR.Value = dtbl.Rows(0).Item("eec_iopatod1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_iopatod2")) Then
                    ' ddlATR is set through Value, like ddlPgduration, rather than through
                    ' SelectedValue.
                    ddlATR.Value = dtbl.Rows(0).Item("eec_iopatod2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_iopatos1")) Then
                    txtATL.Value = dtbl.Rows(0).Item("eec_iopatos1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_iopatos2")) Then
                    ddlATL.Value = dtbl.Rows(0).Item("eec_iopatos2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_service")) Then
                    ' eec_service fills txtservice, and eec_comment, just below, fills txtadvice.
                    ' The advice input takes the comment column, not a column named advice.
                    txtservice.Value = dtbl.Rows(0).Item("eec_service")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_comment")) Then
                    ' A long comment is copied in full; no trimming or length limit is applied
                    ' here.
                    txtadvice.Value = dtbl.Rows(0).Item("eec_comment")
                End If

                ' Not binds looser than =, so this reads Not (value = 0): a stored zero counts as
                ' no reading and the box stays blank. For example, EEN_SCHIOTZRE = 0 leaves
                ' txtSchRE empty, while 0.5 is shown. The comparison is late bound on Object, so
                ' the column must hold something comparable with 0.
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_SCHIOTZRE")) AndAlso Not dtbl.Rows(0).Item("EEN_SCHIOTZRE") = 0 Then
                    ' Example: EEN_SCHIOTZRE stored as 5.5 puts "5.5" in txtSchRE. AndAlso stops
                    ' before the comparison when the column is null, so DBNull is never compared
                    ' with 0. With And, both sides would run, and comparing DBNull with 0 raises
                    ' an error.
                    txtSchRE.Value = dtbl.Rows(0).Item("EEN_SCHIOTZRE")
                End If

                ' Each eye is tested separately. With RE stored as 0 and LE as 7, only txtSchLE is
                ' filled, with "7", and txtSchRE keeps its page value.
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_SCHIOTZLE")) AndAlso Not dtbl.Rows(0).Item("EEN_SCHIOTZLE") = 0 Then
                    txtSchLE.Value = dtbl.Rows(0).Item("EEN_SCHIOTZLE")
                End If

                ' The duct columns get no zero check, unlike the EEN_ measurements that follow. A
                ' stored 0 is passed to the select as its value.
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_DUCTRE")) Then
                    ' The duct selects are set through Value with the stored number turned into
                    ' text first, so the select receives "0", "1" and so on rather than a number.
                    SelcDuctRE.Value = dtbl.Rows(0).Item("EEN_DUCTRE")
                End If


                If Not IsDBNull(dtbl.Rows(0).Item("EEN_DUCTLE")) Then
                    SelcDuctLE.Value = dtbl.Rows(0).Item("EEN_DUCTLE")
                End If

                ' txtCctRE uses the zero test. It is a different column from the pachymetry values
                ' further down, so a zero here and a reading there can both be stored and loaded.
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_CCTRE")) AndAlso Not dtbl.Rows(0).Item("EEN_CCTRE") = 0 Then
                    txtCctRE.Value = dtbl.Rows(0).Item("EEN_CCTRE")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEN_CCTLE")) AndAlso Not dtbl.Rows(0).Item("EEN_CCTLE") = 0 Then
                    txtCctLE.Value = dtbl.Rows(0).Item("EEN_CCTLE")
                End If

                ' Example: a non-zero EEN_ACONST fills txtAConstPointVal with its text, while 0
                ' leaves the box as the page had it. EEC_ACONSTRE and EEC_AConstplus feed other
                ' inputs.
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_ACONST")) AndAlso Not dtbl.Rows(0).Item("EEN_ACONST") = 0 Then
                    txtAConstPointVal.Value = dtbl.Rows(0).Item("EEN_ACONST")
                End If

                ' The V and H values for each eye, this and the next three, are tested separately.
                ' A row with EEN_VRE 0 and EEN_HRE 44 fills only txtREH.
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_VRE")) AndAlso Not dtbl.Rows(0).Item("EEN_VRE") = 0 Then
                    txtREV.Value = dtbl.Rows(0).Item("EEN_VRE")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEN_VLE")) AndAlso Not dtbl.Rows(0).Item("EEN_VLE") = 0 Then
                    txtLEV.Value = dtbl.Rows(0).Item("EEN_VLE")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEN_HRE")) AndAlso Not dtbl.Rows(0).Item("EEN_HRE") = 0 Then
                    txtREH.Value = dtbl.Rows(0).Item("EEN_HRE")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEN_HLE")) AndAlso Not dtbl.Rows(0).Item("EEN_HLE") = 0 Then
                    txtLEH.Value = dtbl.Rows(0).Item("EEN_HLE")
                End If

                ' The comparison with 0 is numeric, not textual. A decimal column holding 0.00
                ' therefore counts as zero and leaves txtALRE unfilled, while 23.5 shows as
                ' "23.5".
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_AXILENGTHRE")) AndAlso Not dtbl.Rows(0).Item("EEN_AXILENGTHRE") = 0 Then
                    txtALRE.Value = dtbl.Rows(0).Item("EEN_AXILENGTHRE")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEN_AXILENGTHLE")) AndAlso Not dtbl.Rows(0).Item("EEN_AXILENGTHLE") = 0 Then
                    txtALLE.Value = dtbl.Rows(0).Item("EEN_AXILENGTHLE")
                End If

                ' The EEC_ IOL power columns get only the null check, so a stored 0 is shown.
                ' EEN_IOLPOWER below is zero-checked, so a 0 there leaves txtIolPower empty.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_PCIOLPRE")) Then
                    ' The PC IOL power for the right eye is an EEC_ column, so whatever it holds
                    ' is shown, including 0 or free text.
                    txtPIOLPRE.Value = dtbl.Rows(0).Item("EEC_PCIOLPRE")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_PCIOLPLE")) Then
                    txtPIOLPLE.Value = dtbl.Rows(0).Item("EEC_PCIOLPLE")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_ACIOLPRE")) Then
                    ' The AC IOL pair mirrors the PC pair: right eye to txtAIolPRE, left eye to
                    ' txtAIolPLE.
                    txtAIolPRE.Value = dtbl.Rows(0).Item("EEC_ACIOLPRE")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_ACIOLPLE")) Then
                    txtAIolPLE.Value = dtbl.Rows(0).Item("EEC_ACIOLPLE")
                End If

                ' EEC_ACONSTRE fills txtAConst and is not zero-checked. EEN_ACONST above, which is
                ' zero-checked, fills txtAConstPointVal. They are separate columns and controls.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_ACONSTRE")) Then
                    txtAConst.Value = dtbl.Rows(0).Item("EEC_ACONSTRE")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEN_IOLPOWER")) AndAlso Not dtbl.Rows(0).Item("EEN_IOLPOWER") = 0 Then
                    ' txtIolPower is a single field for the whole row, not one per eye, unlike the
                    ' PC and AC IOL powers above it.
                    txtIolPower.Value = dtbl.Rows(0).Item("EEN_IOLPOWER")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEN_COLORVISIONRE")) Then
                    ' The colour vision selects are set through Value. The free-text colour vision
                    ' inputs near the end take the separate EEC_colourvision columns.
                    SelColorVRE.Value = dtbl.Rows(0).Item("EEN_COLORVISIONRE")
                End If


                If Not IsDBNull(dtbl.Rows(0).Item("EEN_COLORVISIONLE")) Then
                    SelColorVLE.Value = dtbl.Rows(0).Item("EEN_COLORVISIONLE")
                End If

                ' None of the DIAL columns is zero-checked; a stored 0 is shown like any other
                ' value.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALWetretODV")) Then
                    ' In the Wetret block, column names and control names do not line up. ODV
                    ' fills hdntxtsphpowerR2Dial, ODH fills hdntxtsphpowerL2Dial, OSV fills
                    ' hdntxtcylpowerR2Dial and OSH fills hdntxtcylpowerL2Dial. Keep these exact
                    ' pairs when editing either side.
                    hdntxtsphpowerR2Dial.Value = dtbl.Rows(0).Item("EEC_DIALWetretODV")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALWetretODH")) Then
                    hdntxtsphpowerL2Dial.Value = dtbl.Rows(0).Item("EEC_DIALWetretODH")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALWetretOSV")) Then
                    hdntxtcylpowerR2Dial.Value = dtbl.Rows(0).Item("EEC_DIALWetretOSV")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALWetretOSH")) Then
                    hdntxtcylpowerL2Dial.Value = dtbl.Rows(0).Item("EEC_DIALWetretOSH")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjODSPH")) Then
                    ' For sphere, cylinder and add, the DIALSubj columns fill the Acc Dial
                    ' controls, DIALPMT fills the SC Dial controls and DIALACC fills the Pmt or
                    ' PMT Dial controls. The axis columns do not follow this rotation.
                    hdntxtsphAccRDial.Value = dtbl.Rows(0).Item("EEC_DIALSubjODSPH")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjOSSPH")) Then
                    hdntxtsphAccLDial.Value = dtbl.Rows(0).Item("EEC_DIALSubjOSSPH")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjODCYL")) Then
                    hdntxtcylAccRDial.Value = dtbl.Rows(0).Item("EEC_DIALSubjODCYL")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjOSCYL")) Then
                    hdntxtcylAccLDial.Value = dtbl.Rows(0).Item("EEC_DIALSubjOSCYL")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjODAxis")) Then
                    ' The right subjective DIAL axis goes to txtaxisSCRDial, matching the SC name,
                    ' even though the subjective sphere, cylinder and add above went to the Acc
                    ' Dial controls.
                    txtaxisSCRDial.Value = dtbl.Rows(0).Item("EEC_DIALSubjODAxis")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjOSAxis")) Then
                    ' The target is txtaxisSCLtxtaxisSCL as written. A change to that control's
                    ' name must be made here too, or this line stops compiling.
                    txtaxisSCLtxtaxisSCL.Value = dtbl.Rows(0).Item("EEC_DIALSubjOSAxis")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjADDOD")) Then
                    hdntxtaddAccRDial.Value = dtbl.Rows(0).Item("EEC_DIALSubjADDOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjADDOS")) Then
                    hdntxtaddAccLDial.Value = dtbl.Rows(0).Item("EEC_DIALSubjADDOS")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTODSPH")) Then
                    ' The DIAL PMT sphere for the right eye fills hdntxtsphSCRDial, following the
                    ' rotation described at the start of the DIAL block.
                    hdntxtsphSCRDial.Value = dtbl.Rows(0).Item("EEC_DIALPMTODSPH")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTOSSPH")) Then
                    hdntxtsphSCLDial.Value = dtbl.Rows(0).Item("EEC_DIALPMTOSSPH")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTODCYL")) Then
                    hdntxtcylSCRDial.Value = dtbl.Rows(0).Item("EEC_DIALPMTODCYL")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTOSCYL")) Then
                    hdntxtcylSCLDial.Value = dtbl.Rows(0).Item("EEC_DIALPMTOSCYL")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTODAxis")) Then
                    ' Unlike the PMT sphere, cylinder and add, the PMT axis goes to the matching
                    ' txtaxisPmtRDial.
                    txtaxisPmtRDial.Value = dtbl.Rows(0).Item("EEC_DIALPMTODAxis")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTOSAxis")) Then
                    txtaxisPmtLDial.Value = dtbl.Rows(0).Item("EEC_DIALPMTOSAxis")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTADDOD")) Then
                    hdntxtaddSCRDial.Value = dtbl.Rows(0).Item("EEC_DIALPMTADDOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTADDOS")) Then
                    hdntxtaddSCLDial.Value = dtbl.Rows(0).Item("EEC_DIALPMTADDOS")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCODSPH")) Then
                    ' The DIAL ACC sphere for the right eye fills hdntxtsphPmtRDial; its left
                    ' counterpart, next, fills hdntxtsphPmtLDial.
                    hdntxtsphPmtRDial.Value = dtbl.Rows(0).Item("EEC_DIALACCODSPH")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCOSSPH")) Then
                    hdntxtsphPmtLDial.Value = dtbl.Rows(0).Item("EEC_DIALACCOSSPH")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCODCYL")) Then
                    hdntxtcylPmtRDial.Value = dtbl.Rows(0).Item("EEC_DIALACCODCYL")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCOSCYL")) Then
                    hdntxtcylPmtLDial.Value = dtbl.Rows(0).Item("EEC_DIALACCOSCYL")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCODAxis")) Then
                    ' The ACC axis columns go to txtaxisAccRDial and txtaxisAccLDial, whose names
                    ' match the column group.
                    txtaxisAccRDial.Value = dtbl.Rows(0).Item("EEC_DIALACCODAxis")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCOSAxis")) Then
                    txtaxisAccLDial.Value = dtbl.Rows(0).Item("EEC_DIALACCOSAxis")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCADDOD")) Then
                    ' The ACC add pair ends in hdntxtaddPMTRDial and hdntxtaddPMTLDial, completing
                    ' the rotation used for the DIAL sphere, cylinder and add values.
                    hdntxtaddPMTRDial.Value = dtbl.Rows(0).Item("EEC_DIALACCADDOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCADDOS")) Then
                    hdntxtaddPMTLDial.Value = dtbl.Rows(0).Item("EEC_DIALACCADDOS")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjODSel")) Then
                    ' From here the DIAL selection columns are lists whose names line up with
                    ' their controls: Subj to SC, PMT to Pmt or PMT, ACC to Acc. Each stored value
                    ' must be one of the list's items.
                    ddlvisionSCRDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALSubjODSel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjOSsel")) Then
                    ddlvisionSCLDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALSubjOSsel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjADDODSel")) Then
                    ddladdSCRDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALSubjADDODSel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALSubjADDOSSel")) Then
                    ddladdSCLDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALSubjADDOSSel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTODsel")) Then
                    ddlvisionPmtRDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALPMTODsel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTOSsel")) Then
                    ddlvisionPmtLDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALPMTOSsel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTADDODsel")) Then
                    ' ddladdPMTRDial takes the DIAL PMT add selection for the right eye; a missing
                    ' item here stops the load before any of the ACC selections.
                    ddladdPMTRDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALPMTADDODsel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALPMTADDOSsel")) Then
                    ddladdPMTLDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALPMTADDOSsel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCODsel")) Then
                    ddlvisionAccRDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALACCODsel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCOSsel")) Then
                    ddlvisionAccLDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALACCOSsel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCADDODsel")) Then
                    ddladdAccRDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALACCADDODsel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALACCADDOSsel")) Then
                    ddladdAccLDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALACCADDOSsel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALODDV")) Then
                    ' DV goes to the sph list, NV to the cyl list and the sel column to the PH
                    ' list, mirroring the unaided layout's split into suffix 1, suffix 2 and
                    ' pinhole.
                    ddlvisionunaidedsphRDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALODDV")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALODNV")) Then
                    ddlvisionunaidedcylRDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALODNV")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALODsel")) Then
                    ddlvisionunaidedPHRDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALODsel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALOSDV")) Then
                    ddlvisionunaidedsphLDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALOSDV")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALOSNV")) Then
                    ddlvisionunaidedcylLDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALOSNV")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALOSsel")) Then
                    ddlvisionunaidedPHLDial.SelectedValue = dtbl.Rows(0).Item("EEC_DIALOSsel")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIALcomment")) Then
                    ' The DIAL comment has its own input, separate from txtadvice, which is filled
                    ' from eec_comment.
                    txtadviceDial.Value = dtbl.Rows(0).Item("EEC_DIALcomment")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DialArmSphOD")) Then
                    ' The DialArm sphere and cylinder go to hidden fields and the two axes to
                    ' visible inputs, the same split used in the four refraction groups.
                    hdnDialArmSphOD.Value = dtbl.Rows(0).Item("EEC_DialArmSphOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DialArmCylOD")) Then
                    hdnDialArmCylOD.Value = dtbl.Rows(0).Item("EEC_DialArmCylOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DialArmSphOS")) Then
                    hdnDialArmSphOS.Value = dtbl.Rows(0).Item("EEC_DialArmSphOS")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DialArmCylOS")) Then
                    hdnDialArmCylOS.Value = dtbl.Rows(0).Item("EEC_DialArmCylOS")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DialArmAxisOD")) Then
                    txtDialArmAxisOD.Value = dtbl.Rows(0).Item("EEC_DialArmAxisOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DialArmAxisOS")) Then
                    txtDialArmAxisOS.Value = dtbl.Rows(0).Item("EEC_DialArmAxisOS")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_AConstplus")) Then
                    ' EEC_AConstplus is a third A-constant field, apart from EEN_ACONST and
                    ' EEC_ACONSTRE, and has only the null test.
                    txtAConstplus.Value = dtbl.Rows(0).Item("EEC_AConstplus")
                End If

                ' EEN_SchimerTestOD/OS are zero-checked. EEC_schirmerR/L in the dry eye block
                ' further down are different columns with no zero check, feeding different inputs.
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_SchimerTestOD")) AndAlso Not dtbl.Rows(0).Item("EEN_SchimerTestOD") = 0 Then
                    ' Example: a stored 15 shows "15" in txtSchimerTestOD, while a stored 0 leaves
                    ' the box as the page had it.
                    txtSchimerTestOD.Value = dtbl.Rows(0).Item("EEN_SchimerTestOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_SchimerTestOS")) AndAlso Not dtbl.Rows(0).Item("EEN_SchimerTestOS") = 0 Then
                    txtSchimerTestOS.Value = dtbl.Rows(0).Item("EEN_SchimerTestOS")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_ConealSensOD")) Then
                    ' The corneal sensation columns are EEC_ text copied as stored, one per eye.
                    txtConealSensOD.Value = dtbl.Rows(0).Item("EEC_ConealSensOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_ConealSensOS")) Then
                    txtConealSensOS.Value = dtbl.Rows(0).Item("EEC_ConealSensOS")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_TonoOM")) Then
                    ' txtTonoOM has no per-eye split; one value covers the row.
                    txtTonoOM.Value = dtbl.Rows(0).Item("EEC_TonoOM")
                End If
                ' Of the tonometry fields only the two EEN_ numbers are zero-checked. The EEC_
                ' text columns around them show whatever is stored.
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_TonoNPC")) AndAlso Not dtbl.Rows(0).Item("EEN_TonoNPC") = 0 Then
                    ' Example: with EEN_TonoNPC 0 and EEN_TonoNPL 12, only txtTonoNPL is filled,
                    ' with "12".
                    txtTonoNPC.Value = dtbl.Rows(0).Item("EEN_TonoNPC")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_TonoCT")) Then
                    txtTonoCT.Value = dtbl.Rows(0).Item("EEC_TonoCT")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_TonoNPL")) AndAlso Not dtbl.Rows(0).Item("EEN_TonoNPL") = 0 Then
                    txtTonoNPL.Value = dtbl.Rows(0).Item("EEN_TonoNPL")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_TonoComments")) Then
                    txtTonoComments.Value = dtbl.Rows(0).Item("EEC_TonoComments")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_ContraSensOD")) Then
                    ' The contrast sensitivity OD and OS columns here are separate from
                    ' EEC_contrastsensR and EEC_contrastsensL near the end; each pair fills its
                    ' own inputs.
                    txtContraSensOD.Value = dtbl.Rows(0).Item("EEC_ContraSensOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_ContraSensOS")) Then
                    txtContraSensOS.Value = dtbl.Rows(0).Item("EEC_ContraSensOS")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_ConfrontOD")) Then
                    ' The confrontation fields use the OD to right, OS to left naming, with OD
                    ' assigned first.
                    txtConfrontOD.Value = dtbl.Rows(0).Item("EEC_ConfrontOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_ConfrontOS")) Then
                    txtConfrontOS.Value = dtbl.Rows(0).Item("EEC_ConfrontOS")
                End If

                ' Aided acuity follows the unaided layout: suffix 1 to the sph list, 2 to the cyl
                ' list, and the aph columns to the PH lists.
                If Not IsDBNull(dtbl.Rows(0).Item("eec_avod1")) Then
                    ' The aided group adds six more list targets, each bound by the list rule: sph
                    ' and cyl per eye, then the two aph lists.
                    ddlvisionaidedsphR.SelectedValue = dtbl.Rows(0).Item("eec_avod1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_avod2")) Then
                    ddlvisionaidedcylR.SelectedValue = dtbl.Rows(0).Item("eec_avod2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_avos1")) Then
                    ddlvisionaidedsphL.SelectedValue = dtbl.Rows(0).Item("eec_avos1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_avos2")) Then
                    ddlvisionaidedcylL.SelectedValue = dtbl.Rows(0).Item("eec_avos2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_aphod")) Then
                    ' eec_aphod and eec_aphos fill the aided PH lists, parallel to eec_phod and
                    ' eec_phos for the unaided ones.
                    ddlvisionaidedPHR.SelectedValue = dtbl.Rows(0).Item("eec_aphod")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("eec_aphos")) Then
                    ddlvisionaidedPHL.SelectedValue = dtbl.Rows(0).Item("eec_aphos")
                End If

                ' These extraocular movement texts are separate columns from the occumove lists
                ' filled at the top. Both are loaded.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_LEXTRAOCMOVEMENT")) Then
                    ' Here the side letter is a prefix (LEXTRAOC, REXTRAOC) rather than the usual
                    ' suffix. L still goes to the L input.
                    txtOcularMoveL.Value = dtbl.Rows(0).Item("EEC_LEXTRAOCMOVEMENT")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_REXTRAOCMOVEMENT")) Then
                    txtOcularMoveR.Value = dtbl.Rows(0).Item("EEC_REXTRAOCMOVEMENT")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_LINDIRCTOPH")) Then
                    ' EEC_LINDIRCTOPH and EEC_RINDIRCTOPH fill txtOphthalmologyL and
                    ' txtOphthalmologyR. The EEC_OphthalmologyDR and DL columns further down fill
                    ' different inputs.
                    txtOphthalmologyL.Value = dtbl.Rows(0).Item("EEC_LINDIRCTOPH")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RINDIRCTOPH")) Then
                    txtOphthalmologyR.Value = dtbl.Rows(0).Item("EEC_RINDIRCTOPH")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_LGONIOSCOPY")) Then
                    ' Gonioscopy uses the same prefix naming as the columns just above:
                    ' LGONIOSCOPY to the left box, RGONIOSCOPY to the right.
                    txtGonioscopyL.Value = dtbl.Rows(0).Item("EEC_LGONIOSCOPY")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RGONIOSCOPY")) Then
                    txtGonioscopyR.Value = dtbl.Rows(0).Item("EEC_RGONIOSCOPY")
                End If


                If Not IsDBNull(dtbl.Rows(0).Item("EEC_AnteriorChambR")) Then
                    ' The anterior chamber values are lists with a trailing R or L, and each
                    ' stored value must be one of the list's items.
                    ddlAnteriorChambR.SelectedValue = dtbl.Rows(0).Item("EEC_AnteriorChambR")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_AnteriorChambL")) Then
                    ddlAnteriorChambL.SelectedValue = dtbl.Rows(0).Item("EEC_AnteriorChambL")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pgtype")) Then
                    ' ddlpgtype is set through Value, so it is not held to the DropDownList rule
                    ' that applies to the anterior chamber lists around it.
                    ddlpgtype.Value = dtbl.Rows(0).Item("EEC_pgtype")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_CorneaR")) Then
                    ' The cornea text per eye is copied as stored; a null leaves that eye's box at
                    ' its default.
                    txtCorneaR.Value = dtbl.Rows(0).Item("EEC_CorneaR")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_CorneaL")) Then
                    txtCorneaL.Value = dtbl.Rows(0).Item("EEC_CorneaL")
                End If
                ' Each numbered column feeds the input with the same number and side, R1 to R8
                ' then L1 to L8. The two sets of names must stay aligned for values to land in the
                ' right box.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoR1")) Then
                    ' R1 starts the right-eye set of eight numbered retinoscopy inputs.
                    txtRetinoR1.Value = dtbl.Rows(0).Item("EEC_RetinoR1")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoR2")) Then
                    txtRetinoR2.Value = dtbl.Rows(0).Item("EEC_RetinoR2")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoR3")) Then
                    txtRetinoR3.Value = dtbl.Rows(0).Item("EEC_RetinoR3")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoR4")) Then
                    txtRetinoR4.Value = dtbl.Rows(0).Item("EEC_RetinoR4")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoR5")) Then
                    txtRetinoR5.Value = dtbl.Rows(0).Item("EEC_RetinoR5")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoR6")) Then
                    txtRetinoR6.Value = dtbl.Rows(0).Item("EEC_RetinoR6")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoR7")) Then
                    txtRetinoR7.Value = dtbl.Rows(0).Item("EEC_RetinoR7")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoR8")) Then
                    ' R8 ends the right set; L1 below starts the left.
                    txtRetinoR8.Value = dtbl.Rows(0).Item("EEC_RetinoR8")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoL1")) Then
                    ' The left set mirrors the right: EEC_RetinoL1 to txtRetinoL1, and so on
                    ' through L8.
                    txtRetinoL1.Value = dtbl.Rows(0).Item("EEC_RetinoL1")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoL2")) Then
                    txtRetinoL2.Value = dtbl.Rows(0).Item("EEC_RetinoL2")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoL3")) Then
                    txtRetinoL3.Value = dtbl.Rows(0).Item("EEC_RetinoL3")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoL4")) Then
                    txtRetinoL4.Value = dtbl.Rows(0).Item("EEC_RetinoL4")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoL5")) Then
                    txtRetinoL5.Value = dtbl.Rows(0).Item("EEC_RetinoL5")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoL6")) Then
                    txtRetinoL6.Value = dtbl.Rows(0).Item("EEC_RetinoL6")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoL7")) Then
                    txtRetinoL7.Value = dtbl.Rows(0).Item("EEC_RetinoL7")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RetinoL8")) Then
                    txtRetinoL8.Value = dtbl.Rows(0).Item("EEC_RetinoL8")
                End If
                ' Plain dry acceptance columns fill the sph lists and the ADD columns fill the
                ' other pair. All four are lists, so stored values must match their items.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DRYACCEPTANCEOD")) Then
                    ' The dry acceptance OD value is a list target, so it stops the load if the
                    ' stored code is not listed.
                    ddldryaccpsphR.SelectedValue = dtbl.Rows(0).Item("EEC_DRYACCEPTANCEOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DRYACCEPTANCEOS")) Then
                    ddldryaccpsphL.SelectedValue = dtbl.Rows(0).Item("EEC_DRYACCEPTANCEOS")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DRYACCEPTANCEADDOD")) Then
                    ddldryaccpR.SelectedValue = dtbl.Rows(0).Item("EEC_DRYACCEPTANCEADDOD")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DRYACCEPTANCEADDOS")) Then
                    ddldryaccpL.SelectedValue = dtbl.Rows(0).Item("EEC_DRYACCEPTANCEADDOS")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_dry")) Then
                    ' Only the exact value "Y" ticks the box. Any other non-null text, including
                    ' "N" or an empty string, unticks it, while a null leaves the box as the
                    ' markup sets it. IIf evaluates both branches, which does no harm here because
                    ' both are constants.
                    chkboxdry.Checked = IIf(dtbl.Rows(0).Item("EEC_dry") = "Y", True, False)
                End If
                ' EEC_dialted here and EEC_dialated further down are different columns bound to
                ' different checkboxes. Each is loaded on its own.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_dialted")) Then
                    ' Trailing spaces count in the comparison. A fixed-width column holding "Y "
                    ' does not equal "Y" and leaves the box unticked.
                    Checkboxdialted.Checked = IIf(dtbl.Rows(0).Item("EEC_dialted") = "Y", True, False)
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_ATTR")) Then
                    ' The ATT pair is copied per eye with no zero test, so a stored 0 is shown.
                    txtATTR.Value = dtbl.Rows(0).Item("EEC_ATTR")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_ATTL")) Then
                    txtATTL.Value = dtbl.Rows(0).Item("EEC_ATTL")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_armSphR11")) Then
                    ' The R11 and L11 arm fields split sphere, cylinder and axis into three
                    ' visible inputs per eye, unlike the DialArm fields above, which keep sphere
                    ' and cylinder in hidden fields. The right sphere column is armSphR11, while
                    ' the left is spharmL11.
                    txtarmSphR11.Value = dtbl.Rows(0).Item("EEC_armSphR11")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylarmR11")) Then
                    txtcylarmR11.Value = dtbl.Rows(0).Item("EEC_cylarmR11")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_axisarmR11")) Then
                    txtaxisarmR11.Value = dtbl.Rows(0).Item("EEC_axisarmR11")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_spharmL11")) Then
                    txtspharmL11.Value = dtbl.Rows(0).Item("EEC_spharmL11")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylarmL11")) Then
                    txtcylarmL11.Value = dtbl.Rows(0).Item("EEC_cylarmL11")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_axisarmL11")) Then
                    txtaxisarmL11.Value = dtbl.Rows(0).Item("EEC_axisarmL11")
                End If
                ' Columns without a suffix fill the right-eye DA inputs, and those ending L fill
                ' the left. The right sphere column is spDA while the left is sphDAL.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_spDA")) Then
                    txtspDA.Value = dtbl.Rows(0).Item("EEC_spDA")
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylDA")) Then
                    txtcylDA.Value = dtbl.Rows(0).Item("EEC_cylDA")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pwrDA")) Then
                    ' EEC_pwrDA fills the right-eye power box; its left counterpart is EEC_pwrDAL
                    ' further down.
                    txtpwrDA.Value = dtbl.Rows(0).Item("EEC_pwrDA")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addDA")) Then
                    txtaddDA.Value = dtbl.Rows(0).Item("EEC_addDA")
                End If


                If Not IsDBNull(dtbl.Rows(0).Item("EEC_sphDAL")) Then
                    txtsphDAL.Value = dtbl.Rows(0).Item("EEC_sphDAL")
                End If

                ' All four are lists, so a stored value missing from the items stops loading here.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_dialaccR")) Then
                    ' ddldialaccR and ddldialacctR are two different lists for the right eye, fed
                    ' by EEC_dialaccR and EEC_dialacctR, which differ only by a t.
                    ddldialaccR.SelectedValue = dtbl.Rows(0).Item("EEC_dialaccR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_dialacctR")) Then
                    ddldialacctR.SelectedValue = dtbl.Rows(0).Item("EEC_dialacctR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_dialaccL")) Then
                    ddldialaccL.SelectedValue = dtbl.Rows(0).Item("EEC_dialaccL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_dialacctL")) Then
                    ddldialacctL.SelectedValue = dtbl.Rows(0).Item("EEC_dialacctL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylDAL")) Then
                    ' The left DA cylinder is assigned after the four dialacc lists, so a bad list
                    ' value leaves txtcylDAL, txtpwrDAL and txtaddDAL unfilled even when the left
                    ' sphere above was set.
                    txtcylDAL.Value = dtbl.Rows(0).Item("EEC_cylDAL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pwrDAL")) Then
                    txtpwrDAL.Value = dtbl.Rows(0).Item("EEC_pwrDAL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addDAL")) Then
                    txtaddDAL.Value = dtbl.Rows(0).Item("EEC_addDAL")
                End If

                ' Keratometry columns without a suffix go to the right-eye inputs, and those
                ' ending L to the left ones. The readings per eye and meridian are m, dio and
                ' axis.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k1m")) Then
                    ' k1m, k1dio and k1axis are the first meridian for the right eye; k2 below
                    ' holds the second.
                    txtk1m.Value = dtbl.Rows(0).Item("EEC_k1m")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k1dio")) Then
                    txtk1dio.Value = dtbl.Rows(0).Item("EEC_k1dio")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k1axis")) Then
                    txtk1axis.Value = dtbl.Rows(0).Item("EEC_k1axis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k1mL")) Then
                    ' k1mL is the left counterpart of k1m. The lookup uses the exact column name,
                    ' so the trailing L alone selects the eye.
                    txtk1mL.Value = dtbl.Rows(0).Item("EEC_k1mL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k1dioL")) Then
                    txtk1dioL.Value = dtbl.Rows(0).Item("EEC_k1dioL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k1axisL")) Then
                    txtk1axisL.Value = dtbl.Rows(0).Item("EEC_k1axisL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k2m")) Then
                    ' The second meridian repeats the first: right-eye m, dio and axis, then the
                    ' same three with L.
                    txtk2m.Value = dtbl.Rows(0).Item("EEC_k2m")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k2dio")) Then
                    txtk2dio.Value = dtbl.Rows(0).Item("EEC_k2dio")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k2axis")) Then
                    txtk2axis.Value = dtbl.Rows(0).Item("EEC_k2axis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k2mL")) Then
                    txtk2mL.Value = dtbl.Rows(0).Item("EEC_k2mL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k2dioL")) Then
                    txtk2dioL.Value = dtbl.Rows(0).Item("EEC_k2dioL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_k2axisL")) Then
                    txtk2axisL.Value = dtbl.Rows(0).Item("EEC_k2axisL")
                End If

                ' The same suffix rule holds for the cylinder pair: no suffix for right, L for
                ' left.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylpwr")) Then
                    txtcylpwr.Value = dtbl.Rows(0).Item("EEC_cylpwr")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylaxis")) Then
                    txtcylaxis.Value = dtbl.Rows(0).Item("EEC_cylaxis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylpwrL")) Then
                    txtcylpwrL.Value = dtbl.Rows(0).Item("EEC_cylpwrL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylaxisL")) Then
                    txtcylaxisL.Value = dtbl.Rows(0).Item("EEC_cylaxisL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RAMOD")) Then
                    ' The RAM values are lists per eye, OD to ddlRAMOD and OS to ddlRAMOS, and
                    ' each stored value must be one of the list's items.
                    ddlRAMOD.SelectedValue = dtbl.Rows(0).Item("EEC_RAMOD")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RAMOS")) Then
                    ddlRAMOS.SelectedValue = dtbl.Rows(0).Item("EEC_RAMOS")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_POTOD")) Then
                    ' The POT lists follow the RAM lists with the same rule; they are the last
                    ' lists before the long run of text inputs.
                    ddlPOTOD.SelectedValue = dtbl.Rows(0).Item("EEC_POTOD")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_POTOS")) Then
                    ddlPOTOS.SelectedValue = dtbl.Rows(0).Item("EEC_POTOS")
                End If

                ' Pupil diameter, pachymetry and syringing follow the OD to right, OS to left
                ' naming. The pachymetry C columns form a second pair, separate from the plain
                ' ones and from the zero-checked EEN_CCT values.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_POPUDiameterOD")) Then
                    txtPOPUDiameterOD.Value = dtbl.Rows(0).Item("EEC_POPUDiameterOD")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_POPUDiameterOS")) Then
                    txtPOPUDiameterOS.Value = dtbl.Rows(0).Item("EEC_POPUDiameterOS")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pachymetryOD")) Then
                    ' The plain pachymetry pair and the C pair below are read independently;
                    ' either can be null without affecting the other.
                    txtpachymetryOD.Value = dtbl.Rows(0).Item("EEC_pachymetryOD")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pachymetryOS")) Then
                    txtpachymetryOS.Value = dtbl.Rows(0).Item("EEC_pachymetryOS")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pachymetryCOD")) Then
                    txtpachymetryCOD.Value = dtbl.Rows(0).Item("EEC_pachymetryCOD")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pachymetryCOS")) Then
                    txtpachymetryCOS.Value = dtbl.Rows(0).Item("EEC_pachymetryCOS")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_syringingOD")) Then
                    ' The syringing result is copied per eye as stored text.
                    txtsyringingOD.Value = dtbl.Rows(0).Item("EEC_syringingOD")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_syringingOS")) Then
                    txtsyringingOS.Value = dtbl.Rows(0).Item("EEC_syringingOS")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_amslerOD")) Then
                    ' The Amsler fields per eye are copied without any check on content.
                    txtamslerOD.Value = dtbl.Rows(0).Item("EEC_amslerOD")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_amslerOS")) Then
                    txtamslerOS.Value = dtbl.Rows(0).Item("EEC_amslerOS")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_prelcomment")) Then
                    ' The preliminary comment is a single row-level text, not split by eye.
                    txtprelcomment.Value = dtbl.Rows(0).Item("EEC_prelcomment")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_SlitLampR")) Then
                    ' The slit lamp notes are per eye, R suffix to the right box and L to the
                    ' left.
                    txtSlitLampR.Value = dtbl.Rows(0).Item("EEC_SlitLampR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_SlitLampL")) Then
                    txtSlitLampL.Value = dtbl.Rows(0).Item("EEC_SlitLampL")
                End If

                ' Dilated and undilated are separate columns, each read independently. Both boxes
                ' can end up ticked, or both clear, exactly as stored.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_dialated")) Then
                    ' chkdialated and the Checkboxdialted box filled earlier come from different
                    ' columns. A row can tick one and not the other.
                    chkdialated.Checked = IIf(dtbl.Rows(0).Item("EEC_dialated") = "Y", True, False)
                End If
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_undialated")) Then
                    chkundialated.Checked = IIf(dtbl.Rows(0).Item("EEC_undialated") = "Y", True, False)
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_OphthalmologyDR")) Then
                    ' EEC_OphthalmologyDR and DL fill the D inputs, separate from
                    ' txtOphthalmologyR and L filled from the INDIRCTOPH columns.
                    txtOphthalmologyDR.Value = dtbl.Rows(0).Item("EEC_OphthalmologyDR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_OphthalmologyDL")) Then
                    txtOphthalmologyDL.Value = dtbl.Rows(0).Item("EEC_OphthalmologyDL")
                End If

                ' These EEN_ selects also get no zero check, so 0 is passed through as a value
                ' rather than treated as empty.
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_smp")) Then
                    ddlsmp.Value = dtbl.Rows(0).Item("EEN_smp")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEN_fusion")) Then
                    ' ddlfusion, like ddlsmp before it and ddlStereopsis after it, is set through
                    ' Value from an EEN_ column.
                    ddlfusion.Value = dtbl.Rows(0).Item("EEN_fusion")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEN_Stereopsis")) Then
                    ddlStereopsis.Value = dtbl.Rows(0).Item("EEN_Stereopsis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_CornealReflex")) Then
                    ' The corneal reflex is one text for the row.
                    txtCornealReflex.Value = dtbl.Rows(0).Item("EEC_CornealReflex")
                End If

                ' The distance and near cover test texts are separate columns from the left and
                ' right cover test lists loaded at the top.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_covertestdis")) Then
                    txtcovertestdis.Value = dtbl.Rows(0).Item("EEC_covertestdis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_covertestnear")) Then
                    txtcovertestnear.Value = dtbl.Rows(0).Item("EEC_covertestnear")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_npcrcvrypoint")) Then
                    ' The near point of convergence recovery point is a single text value.
                    txtnpcrcvrypoint.Value = dtbl.Rows(0).Item("EEC_npcrcvrypoint")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_npaR")) Then
                    ' The NPA, blur and clear fields each come in R and L pairs, right assigned
                    ' first.
                    txtnpaR.Value = dtbl.Rows(0).Item("EEC_npaR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_npaL")) Then
                    txtnpaL.Value = dtbl.Rows(0).Item("EEC_npaL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_blurR")) Then
                    txtblurR.Value = dtbl.Rows(0).Item("EEC_blurR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_blurL")) Then
                    txtblurL.Value = dtbl.Rows(0).Item("EEC_blurL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_clrR")) Then
                    txtclrR.Value = dtbl.Rows(0).Item("EEC_clrR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_clrL")) Then
                    txtclrL.Value = dtbl.Rows(0).Item("EEC_clrL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_synapFR")) Then
                    ' Synoptophore F comes per eye; the add and abd values that follow are single
                    ' fields.
                    txtsynapFR.Value = dtbl.Rows(0).Item("EEC_synapFR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_synapFL")) Then
                    txtsynapFL.Value = dtbl.Rows(0).Item("EEC_synapFL")
                End If

                ' The synoptophore add and abd values are single fields, not per eye.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_synapADD")) Then
                    txtsynapADD.Value = dtbl.Rows(0).Item("EEC_synapADD")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_synapABD")) Then
                    txtsynapABD.Value = dtbl.Rows(0).Item("EEC_synapABD")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_flytestR")) Then
                    ' The fly test and random test fields, this and the next three, are per eye
                    ' and copied as stored.
                    txtflytestR.Value = dtbl.Rows(0).Item("EEC_flytestR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_flytestL")) Then
                    txtflytestL.Value = dtbl.Rows(0).Item("EEC_flytestL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_randomR")) Then
                    txtrandomR.Value = dtbl.Rows(0).Item("EEC_randomR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_randomL")) Then
                    txtrandomL.Value = dtbl.Rows(0).Item("EEC_randomL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pbctDis")) Then
                    ' The PBCT distance and near values are separate columns from the cover test
                    ' distance and near texts above.
                    txtpbctDis.Value = dtbl.Rows(0).Item("EEC_pbctDis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pbctNear")) Then
                    txtpbctNear.Value = dtbl.Rows(0).Item("EEC_pbctNear")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_worthdot")) Then
                    ' The Worth dot result is one text for the row.
                    txtworthdot.Value = dtbl.Rows(0).Item("EEC_worthdot")
                End If

                ' Numbered exactly like the retinoscopy block: R1 to R8, then L1 to L8, each to
                ' the same-numbered input.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocR1")) Then
                    txtextrocR1.Value = dtbl.Rows(0).Item("EEC_extrocR1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocR2")) Then
                    txtextrocR2.Value = dtbl.Rows(0).Item("EEC_extrocR2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocR3")) Then
                    txtextrocR3.Value = dtbl.Rows(0).Item("EEC_extrocR3")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocR4")) Then
                    txtextrocR4.Value = dtbl.Rows(0).Item("EEC_extrocR4")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocR5")) Then
                    txtextrocR5.Value = dtbl.Rows(0).Item("EEC_extrocR5")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocR6")) Then
                    txtextrocR6.Value = dtbl.Rows(0).Item("EEC_extrocR6")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocR7")) Then
                    txtextrocR7.Value = dtbl.Rows(0).Item("EEC_extrocR7")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocR8")) Then
                    ' R8 ends the right extraocular set; L1 starts the left.
                    txtextrocR8.Value = dtbl.Rows(0).Item("EEC_extrocR8")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocL1")) Then
                    txtextrocL1.Value = dtbl.Rows(0).Item("EEC_extrocL1")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocL2")) Then
                    txtextrocL2.Value = dtbl.Rows(0).Item("EEC_extrocL2")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocL3")) Then
                    txtextrocL3.Value = dtbl.Rows(0).Item("EEC_extrocL3")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocL4")) Then
                    txtextrocL4.Value = dtbl.Rows(0).Item("EEC_extrocL4")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocL5")) Then
                    txtextrocL5.Value = dtbl.Rows(0).Item("EEC_extrocL5")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocL6")) Then
                    txtextrocL6.Value = dtbl.Rows(0).Item("EEC_extrocL6")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocL7")) Then
                    txtextrocL7.Value = dtbl.Rows(0).Item("EEC_extrocL7")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_extrocL8")) Then
                    txtextrocL8.Value = dtbl.Rows(0).Item("EEC_extrocL8")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_hesschart")) Then
                    ' EEC_hesschart is copied into a text input, unlike EEC_DIPCHART below, which
                    ' is turned into an image source.
                    txthesschart.Value = dtbl.Rows(0).Item("EEC_hesschart")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_orthcmnt")) Then
                    ' The orthoptic comment is a single text for the row.
                    txtorthcmnt.Value = dtbl.Rows(0).Item("EEC_orthcmnt")
                End If

                ' If WebImagePath is Nothing, & treats it as empty text, so a file "d1.png"
                ' produces "/d1.png". A null EEC_DIPCHART leaves imgDiplopiachart's Src as the
                ' page set it.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_DIPCHART")) Then
                    ' The column holds only a file name; a "/" is placed between it and
                    ' WebImagePath. For example, a path of "Images" and a file "d1.png" give
                    ' "Images/d1.png". Whatever GetImageDataAsBase64 returns becomes the image
                    ' source.
                    imgDiplopiachart.Src = GetImageDataAsBase64(objHosSetts.WebImagePath & "/" & dtbl.Rows(0).Item("EEC_DIPCHART"))
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_LENSTYPE")) Then
                    ' Lens type and lens compliance, next, are single texts for the row.
                    txtlenstype.Value = dtbl.Rows(0).Item("EEC_LENSTYPE")
                End If


                If Not IsDBNull(dtbl.Rows(0).Item("EEC_lenscmp")) Then
                    txtlenscmp.Value = dtbl.Rows(0).Item("EEC_lenscmp")
                End If

                ' The contact lens details split by eye, R then L: brand, base, power and
                ' diameter.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_brndR")) Then
                    txtbrndR.Value = dtbl.Rows(0).Item("EEC_brndR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_baseR")) Then
                    txtbaseR.Value = dtbl.Rows(0).Item("EEC_baseR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_powerR")) Then
                    txtpowerR.Value = dtbl.Rows(0).Item("EEC_powerR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_diamtrR")) Then
                    txtdiamtrR.Value = dtbl.Rows(0).Item("EEC_diamtrR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_brndL")) Then
                    txtbrndL.Value = dtbl.Rows(0).Item("EEC_brndL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_baseL")) Then
                    txtbaseL.Value = dtbl.Rows(0).Item("EEC_baseL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_powerL")) Then
                    txtpowerL.Value = dtbl.Rows(0).Item("EEC_powerL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_diamtrL")) Then
                    txtdiamtrL.Value = dtbl.Rows(0).Item("EEC_diamtrL")
                End If

                ' Disposability, wearing hours and solution type are single fields shared by both
                ' eyes.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_disposibility")) Then
                    txtdisposibility.Value = dtbl.Rows(0).Item("EEC_disposibility")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_wearinghr")) Then
                    txtwearinghr.Value = dtbl.Rows(0).Item("EEC_wearinghr")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_typsolution")) Then
                    txttypsolution.Value = dtbl.Rows(0).Item("EEC_typsolution")
                End If

                ' Each eye has its own set, with one list in it (ddlsubaccR, ddlsubaccL) whose
                ' stored value must be among its items.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_sphSAR")) Then
                    ' Each eye's SA set has seven values, namely sphere, cylinder, power, acuity,
                    ' the ddlsubacc list, add power and add acuity, filled in that order.
                    txtsphSAR.Value = dtbl.Rows(0).Item("EEC_sphSAR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylSAR")) Then
                    txtcylSAR.Value = dtbl.Rows(0).Item("EEC_cylSAR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pwrSAR")) Then
                    txtpwrSAR.Value = dtbl.Rows(0).Item("EEC_pwrSAR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_vaSAR")) Then
                    txtvaSAR.Value = dtbl.Rows(0).Item("EEC_vaSAR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_subaccR")) Then
                    ' ddlsubaccR is the one list in the right SA set, so it is the one field there
                    ' that can end the load on an unlisted value.
                    ddlsubaccR.SelectedValue = dtbl.Rows(0).Item("EEC_subaccR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addpwrSAR")) Then
                    txtaddpwrSAR.Value = dtbl.Rows(0).Item("EEC_addpwrSAR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addvaSAR")) Then
                    txtaddvaSAR.Value = dtbl.Rows(0).Item("EEC_addvaSAR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_sphSAL")) Then
                    ' The left SA set starts here and follows the right set's order exactly.
                    txtsphSAL.Value = dtbl.Rows(0).Item("EEC_sphSAL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylSAL")) Then
                    txtcylSAL.Value = dtbl.Rows(0).Item("EEC_cylSAL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pwrSAL")) Then
                    txtpwrSAL.Value = dtbl.Rows(0).Item("EEC_pwrSAL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_vaSAL")) Then
                    txtvaSAL.Value = dtbl.Rows(0).Item("EEC_vaSAL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_subaccL")) Then
                    ddlsubaccL.SelectedValue = dtbl.Rows(0).Item("EEC_subaccL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addpwrSAL")) Then
                    txtaddpwrSAL.Value = dtbl.Rows(0).Item("EEC_addpwrSAL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addvaSAL")) Then
                    txtaddvaSAL.Value = dtbl.Rows(0).Item("EEC_addvaSAL")
                End If

                ' No zero check here either: a stored 0 becomes the select's value.
                If Not IsDBNull(dtbl.Rows(0).Item("EEN_lenssug")) Then
                    ddllenssug.Value = dtbl.Rows(0).Item("EEN_lenssug")
                End If

                ' Soft and soft toric flags use the same rule as the other checkboxes: only "Y"
                ' ticks.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softR")) Then
                    chksoftR.Checked = IIf(dtbl.Rows(0).Item("EEC_softR") = "Y", True, False)
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softoricR")) Then
                    ' The soft and soft toric flags are separate columns, so both boxes for one
                    ' eye can end up ticked.
                    chksoftoricR.Checked = IIf(dtbl.Rows(0).Item("EEC_softoricR") = "Y", True, False)
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softL")) Then
                    chksoftL.Checked = IIf(dtbl.Rows(0).Item("EEC_softL") = "Y", True, False)
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softoricL")) Then
                    chksoftoricL.Checked = IIf(dtbl.Rows(0).Item("EEC_softoricL") = "Y", True, False)
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_sphtrialR")) Then
                    ' The trial lens fields for the right eye are sphere, cylinder, power and
                    ' acuity, followed by the ddllensOD list and the two add values.
                    txtsphtrialR.Value = dtbl.Rows(0).Item("EEC_sphtrialR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cyltrialR")) Then
                    txtcyltrialR.Value = dtbl.Rows(0).Item("EEC_cyltrialR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pwrtrialR")) Then
                    txtpwrtrialR.Value = dtbl.Rows(0).Item("EEC_pwrtrialR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_vatrialR")) Then
                    txtvatrialR.Value = dtbl.Rows(0).Item("EEC_vatrialR")
                End If

                ' ddllensOD and ddllensOS are lists, so the stored lens code must match one of
                ' their items.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_lensOD")) Then
                    ddllensOD.SelectedValue = dtbl.Rows(0).Item("EEC_lensOD")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addpwrR")) Then
                    ' The right add power and add acuity are text, copied as stored.
                    txtaddpwrR.Value = dtbl.Rows(0).Item("EEC_addpwrR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addvaR")) Then
                    txtaddvaR.Value = dtbl.Rows(0).Item("EEC_addvaR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_sphtrialL")) Then
                    ' The left trial set repeats the right set's order, with ddllensOS as its
                    ' list.
                    txtsphtrialL.Value = dtbl.Rows(0).Item("EEC_sphtrialL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cyltrialL")) Then
                    txtcyltrialL.Value = dtbl.Rows(0).Item("EEC_cyltrialL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pwrtrialL")) Then
                    txtpwrtrialL.Value = dtbl.Rows(0).Item("EEC_pwrtrialL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_vatrialL")) Then
                    txtvatrialL.Value = dtbl.Rows(0).Item("EEC_vatrialL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_lensOS")) Then
                    ddllensOS.SelectedValue = dtbl.Rows(0).Item("EEC_lensOS")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addpwrL")) Then
                    txtaddpwrL.Value = dtbl.Rows(0).Item("EEC_addpwrL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addvaL")) Then
                    txtaddvaL.Value = dtbl.Rows(0).Item("EEC_addvaL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_centR")) Then
                    ' The centration, coverage and movement pairs each take R then L, copied as
                    ' stored text.
                    txtcentR.Value = dtbl.Rows(0).Item("EEC_centR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_centL")) Then
                    txtcentL.Value = dtbl.Rows(0).Item("EEC_centL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_coverageR")) Then
                    txtcoverageR.Value = dtbl.Rows(0).Item("EEC_coverageR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_coverageL")) Then
                    txtcoverageL.Value = dtbl.Rows(0).Item("EEC_coverageL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_movementR")) Then
                    txtmovementR.Value = dtbl.Rows(0).Item("EEC_movementR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_movementL")) Then
                    txtmovementL.Value = dtbl.Rows(0).Item("EEC_movementL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_lenscommnt")) Then
                    ' The lens comment is a single text for the whole lens section.
                    txtlenscommnt.Value = dtbl.Rows(0).Item("EEC_lenscommnt")
                End If

                ' The soft lens details repeat the brand, base, power and diameter layout, right
                ' then left.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softbrndR")) Then
                    txtsoftbrndR.Value = dtbl.Rows(0).Item("EEC_softbrndR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softbaseR")) Then
                    txtsoftbaseR.Value = dtbl.Rows(0).Item("EEC_softbaseR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softpowerR")) Then
                    txtsoftpowerR.Value = dtbl.Rows(0).Item("EEC_softpowerR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softdiamtrR")) Then
                    txtsoftdiamtrR.Value = dtbl.Rows(0).Item("EEC_softdiamtrR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softbrndL")) Then
                    txtsoftbrndL.Value = dtbl.Rows(0).Item("EEC_softbrndL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softbaseL")) Then
                    txtsoftbaseL.Value = dtbl.Rows(0).Item("EEC_softbaseL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softpowerL")) Then
                    txtsoftpowerL.Value = dtbl.Rows(0).Item("EEC_softpowerL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_softdiamtrL")) Then
                    txtsoftdiamtrL.Value = dtbl.Rows(0).Item("EEC_softdiamtrL")
                End If

                ' These RoseK fit columns are separate from the rosek brand, base, power and
                ' diameter columns further down.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RoseKcentR")) Then
                    txtRoseKcentR.Value = dtbl.Rows(0).Item("EEC_RoseKcentR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RoseKcentL")) Then
                    txtRoseKcentL.Value = dtbl.Rows(0).Item("EEC_RoseKcentL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RoseKstabR")) Then
                    txtRoseKstabR.Value = dtbl.Rows(0).Item("EEC_RoseKstabR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RoseKstabL")) Then
                    txtRoseKstabL.Value = dtbl.Rows(0).Item("EEC_RoseKstabL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RoseKmovR")) Then
                    txtRoseKmovR.Value = dtbl.Rows(0).Item("EEC_RoseKmovR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RoseKmovL")) Then
                    txtRoseKmovL.Value = dtbl.Rows(0).Item("EEC_RoseKmovL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RoseKstatR")) Then
                    txtRoseKstatR.Value = dtbl.Rows(0).Item("EEC_RoseKstatR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RoseKstatL")) Then
                    txtRoseKstatL.Value = dtbl.Rows(0).Item("EEC_RoseKstatL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_RoseKcomment")) Then
                    ' The RoseK comment closes the RoseK fit columns; the rosek brand, base, power
                    ' and diameter columns come after the over-refraction block.
                    txtRoseKcomment.Value = dtbl.Rows(0).Item("EEC_RoseKcomment")
                End If

                ' Over-refraction has six values per eye: sphere, cylinder, power, acuity, add
                ' power and add acuity.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_sphOverR")) Then
                    txtsphOverR.Value = dtbl.Rows(0).Item("EEC_sphOverR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylOverR")) Then
                    txtcylOverR.Value = dtbl.Rows(0).Item("EEC_cylOverR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pwrOverR")) Then
                    txtpwrOverR.Value = dtbl.Rows(0).Item("EEC_pwrOverR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_vaOverR")) Then
                    txtvaOverR.Value = dtbl.Rows(0).Item("EEC_vaOverR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addpwroverR")) Then
                    txtaddpwroverR.Value = dtbl.Rows(0).Item("EEC_addpwroverR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addvaoverR")) Then
                    txtaddvaoverR.Value = dtbl.Rows(0).Item("EEC_addvaoverR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_sphOverL")) Then
                    txtsphOverL.Value = dtbl.Rows(0).Item("EEC_sphOverL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_cylOverL")) Then
                    txtcylOverL.Value = dtbl.Rows(0).Item("EEC_cylOverL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pwrOverL")) Then
                    txtpwrOverL.Value = dtbl.Rows(0).Item("EEC_pwrOverL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_vaOverL")) Then
                    txtvaOverL.Value = dtbl.Rows(0).Item("EEC_vaOverL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addpwroverL")) Then
                    txtaddpwroverL.Value = dtbl.Rows(0).Item("EEC_addpwroverL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_addvaoverL")) Then
                    txtaddvaoverL.Value = dtbl.Rows(0).Item("EEC_addvaoverL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_rosekbrndR")) Then
                    ' The rosek brand, base, power and diameter follow the same right-then-left
                    ' order as the contact and soft lens blocks.
                    txtrosekbrndR.Value = dtbl.Rows(0).Item("EEC_rosekbrndR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_rosekbaseR")) Then
                    txtrosekbaseR.Value = dtbl.Rows(0).Item("EEC_rosekbaseR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_rosekpowerR")) Then
                    txtrosekpowerR.Value = dtbl.Rows(0).Item("EEC_rosekpowerR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_rosekdiamtrR")) Then
                    txtrosekdiamtrR.Value = dtbl.Rows(0).Item("EEC_rosekdiamtrR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_rosekbrndL")) Then
                    txtrosekbrndL.Value = dtbl.Rows(0).Item("EEC_rosekbrndL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_rosekbaseL")) Then
                    txtrosekbaseL.Value = dtbl.Rows(0).Item("EEC_rosekbaseL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_rosekpowerL")) Then
                    txtrosekpowerL.Value = dtbl.Rows(0).Item("EEC_rosekpowerL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_rosekdiamtrL")) Then
                    txtrosekdiamtrL.Value = dtbl.Rows(0).Item("EEC_rosekdiamtrL")
                End If

                ' The dry eye test columns here are separate from the zero-checked EEN_SchimerTest
                ' values above. A 0 here is shown.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_tbutR")) Then
                    txttbutR.Value = dtbl.Rows(0).Item("EEC_tbutR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_tbutL")) Then
                    txttbutL.Value = dtbl.Rows(0).Item("EEC_tbutL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_lissamineR")) Then
                    txtlissamineR.Value = dtbl.Rows(0).Item("EEC_lissamineR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_lissamineL")) Then
                    txtlissamineL.Value = dtbl.Rows(0).Item("EEC_lissamineL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_schirmerR")) Then
                    ' EEC_schirmerR and EEC_schirmerL fill txtschirmerR and txtschirmerL, inputs
                    ' distinct from txtSchimerTestOD and txtSchimerTestOS.
                    txtschirmerR.Value = dtbl.Rows(0).Item("EEC_schirmerR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_schirmerL")) Then
                    txtschirmerL.Value = dtbl.Rows(0).Item("EEC_schirmerL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_dryeyecomment")) Then
                    ' The dry eye comment is one text for the section.
                    txtdryeyecomment.Value = dtbl.Rows(0).Item("EEC_dryeyecomment")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_oculardiagR")) Then
                    ' The ocular diagnosis comes per eye, then mobility and patient need as single
                    ' texts.
                    txtoculardiagR.Value = dtbl.Rows(0).Item("EEC_oculardiagR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_oculardiagL")) Then
                    txtoculardiagL.Value = dtbl.Rows(0).Item("EEC_oculardiagL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_mobility")) Then
                    txtmobility.Value = dtbl.Rows(0).Item("EEC_mobility")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_patientneed")) Then
                    txtpatientneed.Value = dtbl.Rows(0).Item("EEC_patientneed")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_trialdis")) Then
                    ' The trial distance and near values, and the final prescription after them,
                    ' are single texts, not split by eye.
                    txttrialdis.Value = dtbl.Rows(0).Item("EEC_trialdis")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_trialnear")) Then
                    txttrialnear.Value = dtbl.Rows(0).Item("EEC_trialnear")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_finalpres")) Then
                    txtfinalpres.Value = dtbl.Rows(0).Item("EEC_finalpres")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_lvadispened")) Then
                    ' The dispensed LVA text and its comments are copied as stored.
                    txtlvadispened.Value = dtbl.Rows(0).Item("EEC_lvadispened")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_lvacomments")) Then
                    txtlvacomments.Value = dtbl.Rows(0).Item("EEC_lvacomments")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_heightR")) Then
                    ' Height, width, MRD1, MRD2 and LPS each come as R and L pairs, right assigned
                    ' first.
                    txtheightR.Value = dtbl.Rows(0).Item("EEC_heightR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_heightL")) Then
                    txtheightL.Value = dtbl.Rows(0).Item("EEC_heightL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_widthR")) Then
                    txtwidthR.Value = dtbl.Rows(0).Item("EEC_widthR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_widthL")) Then
                    txtwidthL.Value = dtbl.Rows(0).Item("EEC_widthL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_mrd1R")) Then
                    txtmrd1R.Value = dtbl.Rows(0).Item("EEC_mrd1R")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_mrd1L")) Then
                    txtmrd1L.Value = dtbl.Rows(0).Item("EEC_mrd1L")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_mrd2R")) Then
                    txtmrd2R.Value = dtbl.Rows(0).Item("EEC_mrd2R")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_mrd2L")) Then
                    txtmrd2L.Value = dtbl.Rows(0).Item("EEC_mrd2L")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_lpsR")) Then
                    txtlpsR.Value = dtbl.Rows(0).Item("EEC_lpsR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_lpsL")) Then
                    txtlpsL.Value = dtbl.Rows(0).Item("EEC_lpsL")
                End If

                ' The contrast sensitivity and colour vision texts here are separate columns from
                ' EEC_ContraSensOD/OS and the EEN_COLORVISION selects above.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_contrastsensR")) Then
                    txtcontrastsensR.Value = dtbl.Rows(0).Item("EEC_contrastsensR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_contrastsensL")) Then
                    txtcontrastsensL.Value = dtbl.Rows(0).Item("EEC_contrastsensL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_colourvisionR")) Then
                    txtcolourvisionR.Value = dtbl.Rows(0).Item("EEC_colourvisionR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_colourvisionL")) Then
                    txtcolourvisionL.Value = dtbl.Rows(0).Item("EEC_colourvisionL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_eomR")) Then
                    ' The EOM per eye is copied as text, separate from the lists and texts for
                    ' ocular movement above.
                    txteomR.Value = dtbl.Rows(0).Item("EEC_eomR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_eomL")) Then
                    txteomL.Value = dtbl.Rows(0).Item("EEC_eomL")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_hertelexopthR")) Then
                    ' The Hertel exophthalmometry values are per eye, copied as stored.
                    txthertelexopthR.Value = dtbl.Rows(0).Item("EEC_hertelexopthR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_hertelexopthL")) Then
                    txthertelexopthL.Value = dtbl.Rows(0).Item("EEC_hertelexopthL")
                End If

                ' These pupil reaction texts are separate from the pupil reaction lists filled
                ' near the top. Both are loaded independently.
                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pupilReacR")) Then
                    txtpupilReacR.Value = dtbl.Rows(0).Item("EEC_pupilReacR")
                End If

                If Not IsDBNull(dtbl.Rows(0).Item("EEC_pupilReacL")) Then
                    ' txtpupilReacL is the last field filled. When its column is non-null and the
                    ' box shows the stored value, every earlier field was reached, so no exception
                    ' cut the load short.
                    txtpupilReacL.Value = dtbl.Rows(0).Item("EEC_pupilReacL")
                End If
                ' Set to "N" only after every field above has been assigned. An exception part-way
                ' through skips this line, so hdnChanged keeps its earlier value whenever the form
                ' is only partly filled. With no saved row it is also left as it was.
                hdnChanged.Value = "N"
            End If


        Catch ex As Exception
            ' The user sees a fixed message; the exception detail goes only to the log below.
            RunScript("ShowError('Error','Failed to Load Spectacle Prescription.');")
            ' The pieces are joined with no added separators. With ex.Message "Invalid Admit Date"
            ' the text reads "Method : LoadData , Exception: Invalid Admit Date Exception Path : "
            ' followed by the raw request URL, query string included.
            Dim strArrMessage() As String = {"Method : ", System.Reflection.MethodBase.GetCurrentMethod().Name, " , Exception: ", ex.Message, " Exception Path : ", HttpContext.Current.Request.RawUrl}

            ' The exception object is passed along with the composed text; the last two arguments
            ' are empty strings.
            objGenFun.AddToLogFile(String.Concat(strArrMessage), ex, "", "")

        End Try
    End Sub
#End Region

End Class
