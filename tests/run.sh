#!/usr/bin/env bash
# ビルドしてテストを実行する（スタンドインをポート 8787 で起動し、Xvfb の画面でフォームを動かす）
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build stubs/HighLowStandIn -v q -nologo
mono stubs/HighLowStandIn/bin/Debug/net48/HighLowStandIn.exe 8787 version=1.00 log=/tmp/line_notify.log > /tmp/standin.log 2>&1 &
standin=$!
trap 'kill $standin 2>/dev/null || true' EXIT
export MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test tests -nologo
