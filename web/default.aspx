<%@ Page Language="C#" CodeBehind="default.aspx.cs" Inherits="GridTest._default" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>GridTest</title>
</head>
<body>
    <form runat="server">
        <asp:ScriptManager runat="server" EnablePageMethods="true" />
        <table id="grid">
            <tr><th>Name</th><th>City</th><th>Car</th><th>Age</th></tr>
        </table>
    </form>
    <script>
        PageMethods.Read(function (records) {
            var table = document.getElementById("grid");
            records.forEach(function (record) {
                var row = table.insertRow();
                [record.Name, record.City, record.Car, record.Age].forEach(function (value) {
                    row.insertCell().textContent = value;
                });
            });
        });
    </script>
</body>
</html>
