<?php
// Stand-in for the program's web server: the server's date and time, yyyy-MM-dd HH:mm:ss.
require_once __DIR__ . '/db.php';
header('Content-Type: text/plain; charset=utf-8');
echo db()->query('SELECT NOW()')->fetch_row()[0];
