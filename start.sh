#!/usr/bin/env bash
# Starts the server stand-in, builds the program and runs it (on $DISPLAY, else under Xvfb).
set -euo pipefail
cd "$(dirname "$0")"
export ZALNONEX_DOMAIN=$(bash stubs/server/start.sh | tail -1)
export ZALNONEX_SMTP_HOST=${ZALNONEX_SMTP_HOST:-127.0.0.1}
bash stubs/smtp/start.sh >/dev/null
dotnet build src -nologo -v q
cd src/bin/Debug
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then exec mono ZALNONEX.exe; else exec xvfb-run -a -s "-screen 0 1280x800x24" mono ZALNONEX.exe; fi
