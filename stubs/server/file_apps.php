<?php
// Stand-in for the program's web server: takes an upload (multipart field "file") and stores it as ?id=NAME.
require_once __DIR__ . '/storage.php';
header('Content-Type: text/plain; charset=utf-8');
$target = storage_path($_GET['id'] ?? '');
$file = $_FILES['file'] ?? null;
if ($target === null || $file === null || $file['error'] !== UPLOAD_ERR_OK || !move_uploaded_file($file['tmp_name'], $target)) {
    http_response_code(500); // WebClient.UploadFile then throws, and the program reports the failed upload
    exit('Gagal#upload');
}
echo '#Berhasil';
