#!/usr/bin/env bash
# Builds the program and the image service stand-in (stubs/), starts the stand-in on 127.0.0.1, and
# runs the program under Mono with http_proxy pointing at it; "./run.sh test" runs the tests instead.
# The stand-in stops when the program or the tests end.
set -e
cd "$(dirname "$0")"
port=8750
dotnet build stubs -v q -nologo
if [ "$1" = test ]; then dotnet build tests -v q -nologo; else dotnet build src -v q -nologo; fi
mono stubs/bin/Debug/net48/EmblemService.exe "$port" &
stand_in=$!
trap 'kill $stand_in' EXIT
until (exec 3<>/dev/tcp/127.0.0.1/$port && printf 'GET / HTTP/1.0\r\n\r\n' >&3 && cat <&3) >/dev/null 2>&1; do
  kill -0 $stand_in; sleep 0.2
done
export http_proxy=http://127.0.0.1:$port
if [ "$1" = test ]; then
  dotnet test tests --no-build
else
  mono src/bin/Debug/net48/Halo2EmblemGenerator.exe
fi
