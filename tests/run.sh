#!/usr/bin/env bash
# 必要なものを入れ、ビルドし、テストを Mono と Xvfb（ウィンドウマネージャー openbox、実キーは xdotool）で実行する。
set -euo pipefail
cd "$(dirname "$0")/.."
PKGS="mono-complete xvfb xauth openbox xdotool fonts-ipafont-gothic cups printer-driver-cups-pdf"
if ! dpkg -s $PKGS >/dev/null 2>&1; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends $PKGS
fi
# プリンターの代わり：CUPS の仮想 PDF プリンター（出力は ~/PDF/）
pgrep -x cupsd >/dev/null || /usr/sbin/cupsd
for i in $(seq 1 20); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
dotnet build tests/MT0732.Tests.vbproj -nologo -v q
RUNNER=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
RESULT=$(mktemp)
export MONO_IOMAP=all MONO_WINFORMS_XIM_STYLE=disabled
xvfb-run -a -s "-screen 0 1280x1024x24" bash -c 'openbox >/dev/null 2>&1 & sleep 1; mono "$0" tests/bin/Debug/net48/MT0732.Tests.dll -noshadow -parallel none -xml "$1"' "$RUNNER" "$RESULT" || STATUS=$?
python3 - "$RESULT" <<'PY'
import sys, xml.etree.ElementTree as E
r = [t.get("result") for t in E.parse(sys.argv[1]).iter("test")]
print(f"{r.count('Pass')} passed, {len(r) - r.count('Pass')} failed")
PY
exit ${STATUS:-0}
