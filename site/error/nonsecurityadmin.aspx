<html>
<body>
<p>You do not hold the security administrator role needed for this page.</p>
</body>
</html>
