<!DOCTYPE html>
<html>
<head><title>Record Not Found</title></head>
<body>
    <h3>Record Not Found</h3>
    <p>The record you asked for could not be found. It may have been deleted.</p>
</body>
</html>
