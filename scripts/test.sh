#!/bin/bash
# Starts the page (scripts/start.sh) and an SMTP sink on 127.0.0.1:2525, runs the tests, stops both.
cd "$(dirname "$0")/.."
bash scripts/start.sh || exit 1
mkdir -p build/run
python3 -u -m smtpd -n -c DebuggingServer 127.0.0.1:2525 > build/run/smtp.log 2>&1 &
smtp=$!
dotnet test tests/SystemSettings.Tests.vbproj -nologo -v q --logger "console;verbosity=normal" | tee build/run/test.log
status=${PIPESTATUS[0]}
kill $smtp
bash scripts/stop.sh
passed=$(grep -oP '^\s*Passed:\s*\K\d+' build/run/test.log | tail -1)
failed=$(grep -oP '^\s*Failed:\s*\K\d+' build/run/test.log | tail -1)
echo "${passed:-0} passed, ${failed:-0} failed"
exit $status
