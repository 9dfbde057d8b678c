#!/usr/bin/env bash
# 入れる・作る・テストする（xvfb-run の下で mono と xunit.runner.console）
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh
dotnet build tests/Tests.vbproj -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
export MONO_IOMAP=all
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Debug/net48/Tests.dll
