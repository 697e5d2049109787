<?php
// Stand-in for the program's web server: router for `php -S`; the program's URLs may hold "//" (Domain & "/...").
$path = preg_replace('#/+#', '/', strtok($_SERVER['REQUEST_URI'], '?'));
if (preg_match('#/config@vendor\.example/(proses|proses_data)\.php$#', $path, $m)) {
    require __DIR__ . "/$m[1].php";
} elseif (preg_match('#/date\.php$#', $path)) {
    require __DIR__ . '/date.php';
} elseif (preg_match('#/(pts|peg_struktural|peg_dpk|honor|report_)\.php$#', $path, $m)) {
    $count_name = $m[1];
    require __DIR__ . '/counts.php';
} elseif (preg_match('#(/app@portal\.example/upload|/file_apps)\.php$#', $path)) {
    require __DIR__ . '/file_apps.php';
} elseif (preg_match('#/file_apps/([^/]+)$#', $path, $m)) {
    require_once __DIR__ . '/storage.php';
    $file = storage_path(rawurldecode($m[1]));
    if ($file === null || !is_file($file)) {
        http_response_code(404);
        exit('Not found');
    }
    header('Content-Type: ' . (mime_content_type($file) ?: 'application/octet-stream'));
    header('Content-Length: ' . filesize($file));
    readfile($file);
} else {
    http_response_code(404);
    echo 'Not found';
}
