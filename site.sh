#!/usr/bin/env bash
# Builds src/ and serves it at http://127.0.0.1:8080/ through fastcgi-mono-server4 behind nginx.
#   bash site.sh        serves until stopped (Ctrl+C), then stops both servers
#   bash site.sh test   serves in the background, runs the tests in tests/, then stops both servers
set -eu
cd "$(dirname "$0")"
export MSBUILDDISABLENODEREUSE=1 DOTNET_CLI_USE_MSBUILD_SERVER=0 UseSharedCompilation=false
dotnet build src/FenroRio.vbproj -nologo -v q
run=$(mktemp -d)
fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:9000 & fcgi=$!
nginx -p "$PWD/" -e stderr -c nginx.conf -g "pid $run/nginx.pid;" & web=$!
stop() { kill $web $fcgi 2>/dev/null; wait $web $fcgi 2>/dev/null || true; rm -rf "$run"; }
trap stop EXIT
trap 'exit 1' INT TERM
for i in $(seq 120); do
  sleep 1
  curl -sf -o /dev/null http://127.0.0.1:8080/default.aspx && break
  kill -0 $fcgi $web || exit 1
done
echo "serving http://127.0.0.1:8080/default.aspx"
if [ "${1:-}" = test ]; then dotnet test tests/FenroRio.Tests.vbproj -nologo; else wait; fi
