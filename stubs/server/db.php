<?php
// Stand-in for the program's web server: the shared database connection and the client's SQL text.
function db(): mysqli
{
    mysqli_report(MYSQLI_REPORT_OFF);
    $db = new mysqli('localhost', getenv('ZALNONEX_DB_USER') ?: 'root', getenv('ZALNONEX_DB_PASS') ?: '',
        getenv('ZALNONEX_DB_NAME') ?: 'simpeg', 0, getenv('ZALNONEX_DB_SOCKET') ?: null);
    if ($db->connect_errno) {
        exit('Gagal#' . $db->connect_error);
    }
    $db->set_charset('utf8mb4');
    $db->query("SET SESSION sql_mode = ''"); // the program writes '' into number and date columns
    return $db;
}

// The client turns "%" into "%|" before posting (so form decoding leaves it alone): undo that.
function client_sql(): string
{
    return str_replace('%|', '%', $_POST['ixdenix_post'] ?? '');
}

// One number from a prepared statement.
function count_of(mysqli $db, string $sql, string $types = '', array $values = []): int
{
    $st = $db->prepare($sql);
    if ($st === false) {
        exit('Gagal#' . $db->error);
    }
    if ($types !== '') {
        $st->bind_param($types, ...$values);
    }
    $st->execute();
    $st->bind_result($n);
    $st->fetch();
    return (int)$n;
}
