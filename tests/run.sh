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
# lpstat -r は止まっていても 0 を返すので文言で待つ（apt の postinst が再起動中のこともある）
for i in $(seq 1 60); do
  LC_ALL=C lpstat -r 2>/dev/null | grep -q "^scheduler is running" && break
  pgrep -x cupsd >/dev/null || /usr/sbin/cupsd
  sleep 0.5
done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd || { tail -20 /var/log/cups/error_log; exit 1; }
lpadmin -d PDF
dotnet build tests/MT0732.Tests.vbproj -nologo -v q
RUNNER="$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
export MONO_IOMAP=all MONO_WINFORMS_XIM_STYLE=disabled
# xunit を Xvfb と openbox の上で実行する（引数は xunit への追加の引数）
xunit() {
  xvfb-run -a -s "-screen 0 1280x1024x24" bash -c 'openbox >/dev/null 2>&1 & sleep 1; mono "$@"' \
    xunit "$RUNNER" tests/bin/Debug/net48/MT0732.Tests.dll -noshadow -parallel none "$@" || true
}
RESULT=$(mktemp); RETRY=$(mktemp)
xunit -xml "$RESULT"
# 起動直後の X のフォーカス待ちで実キーが落ちることがあるため、失敗したテストは 1 回だけやり直す
FAILED=$(python3 -c 'import sys,xml.etree.ElementTree as E; print(" ".join("-method " + t.get("name") for t in E.parse(sys.argv[1]).iter("test") if t.get("result") != "Pass"))' "$RESULT")
if [ -n "$FAILED" ]; then xunit $FAILED -xml "$RETRY"; else echo '<assemblies/>' > "$RETRY"; fi
python3 - "$RESULT" "$RETRY" <<'PY'
import sys, xml.etree.ElementTree as E
res = {t.get("name"): t.get("result") for t in E.parse(sys.argv[1]).iter("test")}
retry = {t.get("name"): t.get("result") for t in E.parse(sys.argv[2]).iter("test")}
res.update(retry)
failed = sum(r != "Pass" for r in res.values())
print(f"{len(res) - failed} passed, {failed} failed")
sys.exit(1 if failed or not res else 0)
PY
