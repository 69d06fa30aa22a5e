<%
' Order relay of the shop: refuses an order for more than the stock listed in InvData.txt
' ("Inv<ID>=<n>; " entries, as Inventory writes it), otherwise posts the order on to the payment address in its Action field.
Dim vStock, vFile, vLine, vItem, vField
Set vStock = CreateObject("Scripting.Dictionary")
Set vFile = CreateObject("Scripting.FileSystemObject").OpenTextFile(Server.MapPath("VARI=Subfolders"), 1)
Do While Not vFile.AtEndOfStream
  For Each vItem In Split(vFile.ReadLine, ";")
    vLine = Split(Trim(vItem), "=")
    If UBound(vLine) >= 1 Then vStock(Mid(vLine(0), 4)) = CLng(vLine(1))
  Next
Loop
vFile.Close
For Each vItem In Split(Request.Form("Inv"), ",")
  vLine = Split(vItem, ":")
  If UBound(vLine) >= 1 Then
    If vStock.Exists(vLine(0)) Then
      If CLng(vLine(1)) > vStock(vLine(0)) Then
        Response.Write "Sorry, we have only " & vStock(vLine(0)) & " of an item you ordered."
        Response.End
      End If
    End If
  End If
Next
%>
<html><body onload="document.forms[0].submit()">
<form method="post" action="<%= Server.HTMLEncode(Request.Form("Action")) %>">
<% For Each vField In Request.Form
  If vField <> "Action" And vField <> "Inv" Then Response.Write "<input type=""hidden"" name=""" & Server.HTMLEncode(vField) & """ value=""" & Server.HTMLEncode(Request.Form(vField)) & """>" & vbCrLf
Next %>
</form>
</body></html>
