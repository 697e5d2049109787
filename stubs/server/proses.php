<?php
// Stand-in for the program's web server: runs one SQL statement; "#Berhasil" on success.
require_once __DIR__ . '/db.php';
header('Content-Type: text/plain; charset=utf-8');
$db = db();
echo $db->query(client_sql()) ? '#Berhasil' : 'Gagal#' . $db->error;
