#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono and Xvfb.
# Arguments go to the xunit runner (e.g. -class ZALNONEX.Tests.LoginTests).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/ZALNONEX.Tests -nologo -v q
out=tests/ZALNONEX.Tests/bin/Debug
packages=$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: *//')
# The runner sits beside the program so that Application.StartupPath is the program's folder.
cp "$packages"/xunit.runner.console/2.9.3/tools/net48/* "$out/"
export ZALNONEX_DOMAIN=$(bash stubs/server/start.sh | tail -1)
export ZALNONEX_SMTP_HOST=${ZALNONEX_SMTP_HOST:-127.0.0.1}
export ZALNONEX_MAIL_DIR=$(bash stubs/smtp/start.sh | tail -1)
trap "bash stubs/server/start.sh stop >/dev/null; bash stubs/smtp/start.sh stop >/dev/null" EXIT
status=0
# The program's registry (Mono keeps it under $HOME/.mono) belongs to this test run.
HOME="$PWD/$out/home" MONO_IOMAP=all xvfb-run -a mono "$out/xunit.console.exe" "$out/ZALNONEX.Tests.exe" -xml "$out/results.xml" "$@" || status=$?
passed=$(grep -o 'passed="[0-9]*"' "$out/results.xml" | head -1 | tr -dc 0-9)
failed=$(grep -o 'failed="[0-9]*"' "$out/results.xml" | head -1 | tr -dc 0-9)
echo "${passed:-0} passed, ${failed:-0} failed"
exit $status
