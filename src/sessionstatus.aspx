<%@ Page EnableViewState="false" %>
<!DOCTYPE html>
<html>
<head><meta http-equiv="refresh" content="300" /><title>Session</title></head>
<body></body>
</html>
