<?php
// Stand-in for the program's web server: the monitoring counts, answered as "NAME#count".
// $count_name comes from the router: pts, peg_struktural, peg_dpk, honor or report_ (?file=KGB|PANGKAT|BUP&tahun=Y).
require_once __DIR__ . '/db.php';
header('Content-Type: text/plain; charset=utf-8');
$db = db();
$staff = "SELECT COUNT(*) FROM si_pegawai WHERE st_peg = 'True' AND jenis = ?";
$yearly = [ // active staff whose flagged date falls in the year, as FrmSelectTahun's reports list them
    'KGB' => "SELECT COUNT(*) FROM si_pegawai WHERE st_peg = 'True' AND ck_kgb = 'True' AND YEAR(kgb_yad) = ?",
    'PANGKAT' => "SELECT COUNT(*) FROM si_pegawai WHERE st_peg = 'True' AND ck_pangkat = 'True' AND YEAR(pangkat_yad) = ?",
    'BUP' => "SELECT COUNT(*) FROM si_pegawai WHERE st_peg = 'True' AND ck_bup = 'True' AND YEAR(bup_akhir) = ?",
];
switch ($count_name) {
    case 'pts':
        exit('PTS#' . count_of($db, 'SELECT COUNT(*) FROM si_perguruan_tinggi'));
    case 'peg_struktural':
        exit('STRUKTURAL#' . count_of($db, $staff, 's', ['Struktural']));
    case 'peg_dpk':
        exit('DPK#' . count_of($db, $staff, 's', ['DPK']));
    case 'honor':
        exit('HONORER#' . count_of($db, "SELECT COUNT(*) FROM si_peg_honorer WHERE peg_aktif = 'True'"));
}
$file = strtoupper($_GET['file'] ?? '');
if (!isset($yearly[$file])) {
    exit('Gagal#unknown file');
}
echo $file . '#' . count_of($db, $yearly[$file], 'i', [(int)($_GET['tahun'] ?? 0)]);
