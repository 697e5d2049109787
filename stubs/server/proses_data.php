<?php
// Stand-in for the program's web server: runs a query and answers its rows as a JSON array of objects.
// No rows answer "0" and a failing query its error text: neither is a JSON table, which the client reads as 0 rows.
require_once __DIR__ . '/db.php';
$db = db();
$res = $db->query(client_sql());
if ($res === false) {
    header('Content-Type: text/plain; charset=utf-8');
    exit('Gagal#' . $db->error);
}
if ($res === true || $res->num_rows === 0) {
    header('Content-Type: text/plain; charset=utf-8');
    exit('0');
}
header('Content-Type: application/json; charset=utf-8');
echo json_encode($res->fetch_all(MYSQLI_ASSOC), JSON_UNESCAPED_UNICODE | JSON_INVALID_UTF8_SUBSTITUTE);
