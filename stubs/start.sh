#!/usr/bin/env bash
# The start command: builds Project1 and the panel stand-in, makes the serial line with socat
# (COM1 in the folder that Project1 runs from, PANEL at the other end), starts the panel
# stand-in on PANEL and then Project1. Closing the window ends the stand-in and socat.
# Where there is no display, run it inside `xvfb-run -a`.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$root/Project1/Project1.vbproj" -nologo -v q -clp:ErrorsOnly
dotnet build "$root/stubs/Panel/Panel.vbproj" -nologo -v q -clp:ErrorsOnly
cd "$root/Project1/bin/Debug/net48"
socat pty,link=COM1,raw,echo=0 pty,link=PANEL,raw,echo=0 &
socat_pid=$!
trap 'kill $socat_pid 2>/dev/null' EXIT
while [ ! -e PANEL ]; do sleep 0.1; done
mono "$root/stubs/Panel/bin/Debug/net48/Panel.exe" PANEL &
panel_pid=$!
trap 'kill $panel_pid $socat_pid 2>/dev/null' EXIT
mono Project1.exe
