#!/bin/bash
# Installs what the build and the tests need (Mono, Xvfb, xdotool, a C compiler), builds the program, the
# stand-ins and the tests, and runs the tests under Mono inside xvfb-run.
set -euo pipefail
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! command -v cc >/dev/null || ! command -v xauth >/dev/null || ! command -v xdotool >/dev/null; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete xvfb xauth xdotool gcc libc6-dev >/dev/null
fi
dotnet build tests/MisaNor.Tests.vbproj -nologo -v q
cc -shared -fPIC -O2 -o tests/bin/Debug/net48/libptyserial.so stubs/ptyserial.c -ldl
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
cd tests/bin/Debug/net48
rc=0
LD_PRELOAD=$PWD/libptyserial.so MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
    mono "$runner" MisaNor.Tests.dll -parallel none -noappdomain -xml results.xml "$@" || rc=$?
passed=$(grep -o 'result="Pass"' results.xml | wc -l || true)
failed=$(grep -o 'result="Fail"' results.xml | wc -l || true)
echo "$passed passed, $failed failed"
exit $rc
