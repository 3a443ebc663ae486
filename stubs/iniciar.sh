#!/bin/bash
# Starts democalt against the stand-in for the CALT web service (ServicioCalt.vb beside this file)
# on this machine, and stops the stand-in when the window closes. Needs a display (xvfb-run -a).
set -e
cd "$(dirname "$0")/.."
dotnet build src/democalt.vbproj -nologo -v q
dotnet build stubs/ServicioCalt.vbproj -nologo -v q
mono stubs/bin/Debug/net48/ServicioCalt.exe http://localhost:8080/wscalt/ &
trap "kill $!" EXIT
cp stubs/democalt.exe.config src/bin/Debug/net48/democalt.exe.config
mono src/bin/Debug/net48/democalt.exe
