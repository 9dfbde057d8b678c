#!/usr/bin/env bash
# 入れる・作る・テストする（xvfb-run の下で mono と xunit.runner.console）
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh
dotnet build tests/Tests.vbproj -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
# 実行ファイルの場所（Application.StartupPath）が画面定義と設定ファイルの隣になるよう、ランナーを写して走らせる
cp "$packages"/xunit.runner.console/2.9.3/tools/net48/*.* tests/bin/Debug/net48/
export MONO_IOMAP=all
xvfb-run -a mono tests/bin/Debug/net48/xunit.console.exe tests/bin/Debug/net48/Tests.dll -noappdomain
