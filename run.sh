#!/usr/bin/env bash
# ./run.sh       builds BeagleTimer and starts it on $DISPLAY with its stand-ins (stubs/)
# ./run.sh test  builds it and its tests and runs them, with the same stand-ins
set -e
top=$(cd "$(dirname "$0")" && pwd)
dotnet build "$top/stubs/WebStandIn.vbproj" -nologo -v q -o "$top/stubs/bin/out"
gcc -shared -fPIC -o "$top/stubs/bin/libUser32.so" "$top/stubs/user32.c" -lX11
if [ "$1" = test ]; then
  dotnet build "$top/tests/BeagleTimer.Tests.vbproj" -nologo -v q
  xunit=$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: *//')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
  set -- mono "$xunit" "$top/tests/bin/Debug/net48/BeagleTimer.Tests.dll" -parallel none -noshadow -appdomains denied
  run=$top/run/test
  rm -rf "$run"
else
  dotnet build "$top/src/BeagleTimer.vbproj" -nologo -v q
  set -- mono "$top/src/bin/Debug/net48/BeagleTimer.exe"
  run=$top/run
fi
# The run folder is HOME: it keeps My.Settings, the live file and explorer.log between runs,
# and fonts.conf, which fontconfig reads there.
mkdir -p "$run/.config/fontconfig"
cp "$top/fonts.conf" "$run/.config/fontconfig/"
rm -f "$run/proxy-port"
dotnet "$top/stubs/bin/out/WebStandIn.dll" "$run" &
proxy=$!
trap 'kill $proxy' EXIT
while [ ! -s "$run/proxy-port" ]; do sleep 0.2; done
# Mono trusts this start's CA, and no other of the stand-in's, for runs with this HOME only.
rm -rf "$run/.config/.mono"
HOME=$run cert-sync --quiet --user "$run/ca.pem"
HOME=$run PATH=$top/stubs:$PATH LD_LIBRARY_PATH=$top/stubs/bin http_proxy=http://127.0.0.1:$(cat "$run/proxy-port") "$@"
