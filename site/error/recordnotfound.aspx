<html>
<body>
<p>The record you asked for was not found.</p>
</body>
</html>
