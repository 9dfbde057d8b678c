#!/usr/bin/env bash
# 入れる・PostgreSQL を起動する・作る・プログラムを mono で起動する（画面が無ければ xvfb-run の下で）
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh
dotnet build src/App.vbproj -nologo -v q
export MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then
    exec mono src/bin/Debug/net48/H1001BMT.exe "$@"
else
    exec xvfb-run -a -s "-screen 0 1100x800x24" mono src/bin/Debug/net48/H1001BMT.exe "$@"
fi
