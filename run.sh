#!/usr/bin/env bash
# ./run.sh test   installs what is missing, starts the database and the vendor-API replacement, builds, runs the tests
# ./run.sh start  starts the database and the vendor-API replacement, builds and starts the program (Xvfb when there is no display)
# The program and the tests run in the zh-CN culture of its users (LC_ALL for Mono), so dates print as they do for them.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1

install() {
  if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! command -v mariadbd >/dev/null; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq --no-install-recommends \
      mono-complete xvfb xauth mariadb-server mariadb-client fonts-wqy-microhei >/dev/null
  fi
  # the zh_CN.UTF-8 locale of LC_ALL below: without it X falls back to the C locale and typed Chinese is garbled
  if ! locale -a 2>/dev/null | grep -qix 'zh_CN\.utf-\?8'; then
    [ -f /usr/share/i18n/locales/zh_CN ] || { apt-get update -qq; DEBIAN_FRONTEND=noninteractive apt-get install -y -qq --no-install-recommends locales >/dev/null; }
    localedef -i zh_CN -f UTF-8 zh_CN.UTF-8
  fi
}

vendorapi() {
  # $1 test: the service takes --test, so a test's own call may turn a feature switch on; start: without it.
  # A service this function started (var/vendorapi.pid) of the other mode or of an older build is stopped first.
  local flag="" exe=stubs/VendorApi/bin/Debug/VendorApi.exe; [ "$1" = test ] && flag=--test
  if (exec 3<>/dev/tcp/127.0.0.1/8765) 2>/dev/null && [ -f var/vendorapi.pid ] &&
     { [ "$(cat var/vendorapi.mode 2>/dev/null)" != "$flag" ] || [ $exe -nt var/vendorapi.pid ]; }; then
    kill "$(cat var/vendorapi.pid)" 2>/dev/null || true; sleep 1
  fi
  if ! (exec 3<>/dev/tcp/127.0.0.1/8765) 2>/dev/null; then
    mkdir -p var
    (cd var && { nohup mono ../$exe $flag >vendorapi.log 2>&1 & echo $! >vendorapi.pid; })
    echo "$flag" >var/vendorapi.mode
    sleep 2
  fi
}

install
db/start.sh
dotnet build QUANEREL.sln -nologo -v q
vendorapi "${1:-test}"
case "${1:-test}" in
  test)
    dotnet build tests/QUANEREL.Tests.vbproj -nologo -v q
    runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
    # Mono's file dialogs open the last folder a test picked from, else the Desktop (without one they stop on a message
    # box); one showing pictures can hang when Open is clicked while it still makes their thumbnails, so the tests'
    # files go to a temp folder of their own
    export TMPDIR="$PWD/var/tmp"; mkdir -p "$HOME/Desktop" "$TMPDIR"
    # the suite takes a minute: a run still going after 20 has hung, so mono prints every thread's stack (SIGQUIT) and is stopped
    setsid sh -c 'sleep 1200; pkill -QUIT -f xunit.console.exe && sleep 10 && pkill -f xunit.console.exe' >/dev/null 2>&1 & watchdog=$!
    # the tests type no keys, so Mono's X input method is off for them: its set-up under Xvfb varies from run to run;
    # a native crash ends the runner at once instead of hanging in Mono's crash reporter; the runner keeps to one core, since
    # Mono's drawing library (libgdiplus) now and then corrupted its heap when the finalizer thread freed fonts on another
    rc=0; LC_ALL=zh_CN.UTF-8 MONO_WINFORMS_XIM_STYLE=disabled MONO_DEBUG=no-gdb-backtrace xvfb-run -a taskset -c 0 mono "$runner" tests/bin/Debug/QUANEREL.Tests.dll -noshadow -parallel none || rc=$?
    kill -- -$watchdog 2>/dev/null || true
    exit $rc ;;
  start)
    shift || true
    if [ -n "${DISPLAY:-}" ]; then LC_ALL=zh_CN.UTF-8 mono QUANEREL/bin/Debug/QUANEREL.exe "$@"
    else LC_ALL=zh_CN.UTF-8 xvfb-run -a -s "-screen 0 1920x1080x24" mono QUANEREL/bin/Debug/QUANEREL.exe "$@"; fi ;;
esac
