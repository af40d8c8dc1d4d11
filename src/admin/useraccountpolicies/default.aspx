<%@ Page %>
<!DOCTYPE html>
<html>
<head>
    <title>User Account Policies</title>
    <link href="/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
</head>
<body>
    <h1>User Account Policies</h1>
    <p><a href="add.aspx">Add User Account Policy</a></p>
</body>
</html>
