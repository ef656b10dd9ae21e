<%@ Page Language="VB" AutoEventWireup="false" MasterPageFile="~/EMR/NSEMRMasterPage.master" CodeFile="EyeExaminWithRights.aspx.vb" Inherits="EyeExaminWithRights" %>  
<%@ MasterType VirtualPath="~/EMR/NSEMRMasterPage.master" %>     

<asp:Content ID="Content1" ContentPlaceHolderID="CPHTitle" Runat="Server">
<head id="Head1" runat="server">

    <title></title>
 
    <link Href="../css/EMRPatientRecord.css" rel="stylesheet" type="text/css" />
    <link Href="../css/NSStyle.css" rel="stylesheet" type="text/css" />
    <link Href="../css/EMRStyle.css" rel="stylesheet" type="text/css" />
    <link href="../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css" rel="stylesheet" type="text/css" />
     <style type="text/css">
         #tbldoctorRightsFinal tr, #tbldoctorRightsFinal td
         {
             /*text-align:left;*/
             vertical-align:middle;
         }
         </style>
    <link href="../CSS/jquery.datetimepicker.css" rel="stylesheet" type="text/css" />
  <link rel="Stylesheet" type="text/css" href="../CSS/wColorPicker.min.css" />
    <script type="text/javascript" src="../jqueryui/js/wColorPicker.min.js"></script>
    <link rel="Stylesheet" type="text/css" href="../CSS/wPaint.min.css" />

</head>
</asp:Content>
<asp:Content ID="Content2" ContentPlaceHolderID="CPHMain" Runat="Server">
<asp:ScriptManager ID="ScriptManager1" runat="server">
    </asp:ScriptManager>

   <ul class="tabs" id="TabSection" runat="server" style="background-color: rgb(180, 180, 180);
            margin-top: 0px; margin-bottom: 2px;">
            <li id="tabMainEntry" runat="server" style=""><a href='#tab2'>Refraction</a></li>
            <li id="tabDetailedEntry" runat="server" style=""><a href='#tab1'>Preliminary Procedure</a></li>
            <li id="tabdialated" runat="server" style=""><a href='#tab3'>Orthoptic Check Up</a></li>
            <li id="tabOtherProcdure" runat="server" style=""><a href='#tab6'>Contact Lens</a></li>
            <li id="tabPhysicalExam" runat="server" style=""><a href='#tab5'>Dry Eye,LVA,Ptosis,Proptosis</a></li>
            
        </ul>

    <input type="text" name="txttbutR" id="txttbutR" runat="server" maxlength="15" style="width:80%;" />
    <input type="text" name="txttbutL" id="txttbutL" runat="server" maxlength="5" />
    <input type="text" name="txtlissamineR" id="txtlissamineR" runat="server" maxlength="15" style="width:80%;" />
    <input type="text" name="txtlissamineL" id="txtlissamineL" runat="server" maxlength="15" />
    <input type="text" name="txtschirmerR" id="txtschirmerR" runat="server" maxlength="15" style="width:80%;" />
    <input type="text" name="txtschirmerL" id="txtschirmerL" runat="server" maxlength="15" />
    <textarea name="txtdryeyecomment" class="NoVal" id="txtdryeyecomment" runat="server" maxlength="500" style="width: 85%; height: 51px;"></textarea>
    <input type="text" name="txtoculardiagR" id="txtoculardiagR" runat="server" maxlength="15" style="width:75%;" />
    <input type="text" name="txtoculardiagL" id="txtoculardiagL" runat="server" maxlength="15" style="width:75%;" />
    <input type="text" name="txtmobility" id="txtmobility" runat="server" maxlength="15" style="width:75%;" />
    <input type="text" name="txtpatientneed" id="txtpatientneed" runat="server" maxlength="15" style="width:75%;" />
    <input type="text" name="txttrialdis" id="txttrialdis" runat="server" maxlength="15" style="width:75%;" />
    <input type="text" name="txttrialnear" id="txttrialnear" runat="server" maxlength="15" style="width:75%;" />
    <input type="text" name="txtfinalpres" id="txtfinalpres" runat="server" maxlength="15" style="width:75%;" />
    <input type="text" name="txtlvadispened" id="txtlvadispened" runat="server" maxlength="15" style="width:75%;" />
    <textarea name="txtlvacomments" class="NoVal" id="txtlvacomments" runat="server" maxlength="500" style="width: 85%;"></textarea>
    <input type="text" name="txtheightR" id="txtheightR" runat="server" maxlength="15" style="width:50%;" />
    <input type="text" name="txtheightL" id="txtheightL" runat="server" maxlength="15" />
    <input type="text" name="txtwidthR" id="txtwidthR" runat="server" maxlength="15" style="width:50%;" />
    <input type="text" name="txtwidthL" id="txtwidthL" runat="server" maxlength="15" />
    <input type="text" name="txtmrd1R" id="txtmrd1R" runat="server" maxlength="15" style="width:50%;" />
    <input type="text" name="txtmrd1L" id="txtmrd1L" runat="server" maxlength="15" />
    <input type="text" name="txtmrd2R" id="txtmrd2R" runat="server" maxlength="15" style="width:50%;" />
    <input type="text" name="txtmrd2L" id="txtmrd2L" runat="server" maxlength="15" />
    <input type="text" name="txtlpsR" id="txtlpsR" runat="server" maxlength="15" style="width:50%;" />


  </asp:Content>
