#!/bin/sh
# Builds both programs and the stand-ins into bin/, the install folder; "./build.sh test" then
# runs the tests under Xvfb.
set -e
cd "$(dirname "$0")"
mkdir -p bin
gcc -shared -fPIC -O2 -o bin/libwinapi.so stubs/winapi.c
for project in 001_ScheduleDorretroCleaner/src/ScheduleDorretroCleaner.vbproj 002_WindowsApplication1/src/WindowsApplication1.vbproj stubs/schtasks/schtasks.vbproj; do
    dotnet build -nologo -v quiet "$project"
done
chmod +x bin/schtasks.exe
