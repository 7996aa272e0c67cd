#!/usr/bin/env bash
# Builds Fennoren and runs its tests against their own database, fennoren_test, and their own bill
# page on 127.0.0.1:8090, served from a copy of the app's root in /tmp/fennoren-test-app.
set -e
cd "$(dirname "$0")"
APP=/tmp/fennoren-test-app
dotnet build src/Fennoren.vbproj -nologo -v q
rm -rf "$APP" && mkdir -p "$APP" && cp -r src/bin "$APP"
sed 's/Database=fennoren;/Database=fennoren_test;/' src/Web.config > "$APP/Web.config"
pg_ctlcluster 15 main start > /dev/null 2>&1 || true
runuser -u postgres -- dropdb --if-exists --force fennoren_test
APP=$APP DB=fennoren_test PORT=8090 ./start.sh
dotnet test tests/Fennoren.Tests.vbproj -nologo
