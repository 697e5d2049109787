<?php
// Stand-in for the program's web server: where uploaded files live (ZALNONEX_STORAGE, outside git).
function storage_path(string $name): ?string
{
    $name = basename(str_replace('\\', '/', $name));
    if ($name === '' || $name === '.' || $name === '..') {
        return null;
    }
    $dir = getenv('ZALNONEX_STORAGE') ?: sys_get_temp_dir() . '/zalnonex-server/storage';
    if (!is_dir($dir)) {
        mkdir($dir, 0777, true);
    }
    return $dir . '/' . $name;
}
