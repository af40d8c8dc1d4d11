<%@ Page %>
<!DOCTYPE html>
<html>
<head>
    <title>Access denied</title>
    <link href="/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
</head>
<body>
    <h1>Access denied</h1>
    <p>You are not a security administrator for this page, so you cannot open it.</p>
</body>
</html>
