#!/bin/sh
# Builds both programs and the stand-ins into bin/, the install folder; "./build.sh test" then
# builds the tests into bin/tests/ and runs them under Xvfb.
set -e
cd "$(dirname "$0")"
mkdir -p bin
gcc -shared -fPIC -O2 -o bin/libwinapi.so stubs/winapi.c
for project in ScheduleDorretroCleaner/src/ScheduleDorretroCleaner.vbproj WindowsApplication1/src/WindowsApplication1.vbproj stubs/schtasks/schtasks.vbproj; do
    dotnet build -nologo -v quiet "$project"
done
chmod +x bin/schtasks.exe
[ "$1" = test ] || exit 0
dotnet build -nologo -v quiet tests/Tests.vbproj
chmod +x bin/schtasks.exe bin/tests/schtasks.exe
cd bin/tests
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono xunit.console.exe Tests.dll -noappdomain -parallel none | tee ../test.log
# The closing line that CI counts.
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' ../test.log | {
    read total errors failed skipped
    echo "$((total - failed - skipped)) passed, $((failed + errors)) failed"
    [ "$((failed + errors))" = 0 ] && [ "$total" -gt 0 ]
}
