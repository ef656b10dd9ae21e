' Builds the eye examination page and decides which exam tabs the user sees from a list of rights
' values. On the first request it calls the session check and the fill and load routines. On every
' request it gets a list of integers from LoadSpecificRights and queues jQuery snippets through
' objGenFun.RunScript to hide or show tab headers and panels. Rights values 1 to 5 each map to one
' header and one panel, and the smallest value picks the active tab.
Imports Cylaza.Mediware.CAS.Domain

Partial Class EyeExaminWithRights
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Only on the first request: session check, list fills and LoadData, after which
        ' hdnChanged is set to "N".
        If Page.IsPostBack = False Then
            objGenFun.CheckSession()

            fillvision()
            FillAddVision()
            FillRAM()
            FillPOT()
            LoadData()
            hdnChanged.Value = "N"
        Else
            ' Postbacks set hdnChanged to "1" instead, so the hidden field tells a fresh load from
            ' a postback.
            hdnChanged.Value = "1"
        End If
        ''Show new Spectacle Tabs according to Autherity
        Dim getList As List(Of Integer) = LoadSpecificRights()
        ' Any rights entry shows the save button, and all six panels are queued as hidden first so
        ' the branches below only need to queue show calls.
        If getList.Count > 0 Then
            Dim i As Integer
            btSave.Visible = True

            objGenFun.RunScript(Me, " $('#tab1').hide();", True)
            objGenFun.RunScript(Me, " $('#tab2').hide();", True)
            objGenFun.RunScript(Me, " $('#tab3').hide();", True)
            objGenFun.RunScript(Me, " $('#tab4').hide();", True)
            objGenFun.RunScript(Me, " $('#tab5').hide();", True)
            objGenFun.RunScript(Me, " $('#tab6').hide();", True)
            ' Exactly five entries makes the tab section visible and shows only the tab2 panel;
            ' tab6 stays hidden from the step above, and the entries' values are not checked here.
            If getList.Count = 5 Then
                TabSection.Visible = True
                objGenFun.RunScript(Me, " $('#tab2').show();", True)
                objGenFun.RunScript(Me, " $('#tab1').hide();", True)
                objGenFun.RunScript(Me, " $('#tab3').hide();", True)
                objGenFun.RunScript(Me, " $('#tab4').hide();", True)
                objGenFun.RunScript(Me, " $('#tab5').hide();", True)
            Else
                ' With fewer or more than five entries, all five headers start hidden and
                ' inactive; TabSection.Visible is not set in this branch.
                objGenFun.RunScript(Me, " $('#tabMainEntry').css('display','none');", True)
                objGenFun.RunScript(Me, " $('#tabDetailedEntry').hide();", True)
                objGenFun.RunScript(Me, " $('#tabdialated').hide();", True)
                objGenFun.RunScript(Me, " $('#tabOtherProcdure').hide();", True)
                objGenFun.RunScript(Me, " $('#tabPhysicalExam').hide();", True)

                objGenFun.RunScript(Me, " $('#tabMainEntry').find('a').removeClass('active');", True)
                objGenFun.RunScript(Me, " $('#tabDetailedEntry').find('a').removeClass('active');", True)
                objGenFun.RunScript(Me, " $('#tabdialated').find('a').removeClass('active');", True)
                objGenFun.RunScript(Me, " $('#tabOtherProcdure').find('a').removeClass('active');", True)
                objGenFun.RunScript(Me, " $('#tabPhysicalExam').find('a').removeClass('active');", True)


                ' Sorting puts the smallest value at index 0, which picks the default tab below;
                ' values outside 1 to 5 match no branch.
                getList.Sort()
                For i = 0 To getList.Count - 1
                    If getList.Item(i) = 1 Then
                        objGenFun.RunScript(Me, " $('#tabMainEntry').show();", True)
                    ElseIf getList.Item(i) = 2 Then
                        objGenFun.RunScript(Me, " $('#tabDetailedEntry').show();", True)
                    ElseIf getList.Item(i) = 3 Then
                        objGenFun.RunScript(Me, " $('#tabdialated').show();", True)
                    ElseIf getList.Item(i) = 4 Then
                        objGenFun.RunScript(Me, " $('#tabOtherProcdure').show();", True)
                    ElseIf getList.Item(i) = 5 Then
                        objGenFun.RunScript(Me, " $('#tabPhysicalExam').show();", True)
                    End If
                Next

                ' The panel mapping is not in numeric order: 1 shows tab2, 2 tab1, 3 tab3, 4 tab6,
                ' 5 tab5. For example, {3,1} sorts to {1,3}, so the MainEntry and dialated headers
                ' show, and tab2 opens with MainEntry active.
                If getList.Item(0) = 1 Then
                    objGenFun.RunScript(Me, " $('#tab2').show();", True)
                    objGenFun.RunScript(Me, " $('#tabMainEntry').find('a').addClass('active');", True)
                ElseIf getList.Item(0) = 2 Then
                    objGenFun.RunScript(Me, " $('#tab1').show();", True)
                    objGenFun.RunScript(Me, " $('#tabDetailedEntry').find('a').addClass('active');", True)
                ElseIf getList.Item(0) = 3 Then
                    objGenFun.RunScript(Me, " $('#tab3').show();", True)
                    objGenFun.RunScript(Me, " $('#tabdialated').find('a').addClass('active');", True)
                ElseIf getList.Item(0) = 4 Then
                    objGenFun.RunScript(Me, " $('#tab6').show();", True)
                    objGenFun.RunScript(Me, " $('#tabOtherProcdure').find('a').addClass('active');", True)
                ElseIf getList.Item(0) = 5 Then
                    objGenFun.RunScript(Me, " $('#tab5').show();", True)
                    objGenFun.RunScript(Me, " $('#tabPhysicalExam').find('a').addClass('active');", True)
                End If

            End If


        Else
            ' An empty rights list hides both the tab section and the save button.
            TabSection.Visible = False
            btSave.Visible = False
        End If
    End Sub

End Class
