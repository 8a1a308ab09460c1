#!/usr/bin/env bash
# Builds, tests and starts the two programs under Mono with their stand-ins (README.md).
#   ./run.sh build      build everything (both parts, the stand-ins, the tests)
#   ./run.sh test       build, then run all tests
#   ./run.sh main       start the main program (bken4.exe) from an install folder
#   ./run.sh launcher   start the launcher (bken-st.exe), which installs and starts bken4.exe
# The install folder is ./run/<name> unless BKEN_HOME names another.
set -euo pipefail
ROOT=$(cd "$(dirname "$0")" && pwd)
export LANG=ja_JP.UTF-8 MONO_BROWSER_ENGINE=webkit
SITE_PORT=${SITE_PORT:-18080}
FAKE=()
MAIN_OUT=$ROOT/002_WindowsApplication1/src/bin/Release/net48
LAUNCHER_OUT=$ROOT/001_WindowsApplication2/src/bin/Release/net48

build() {
    dotnet build "$ROOT/bken.slnx" -c Release -v q -nologo -clp:ErrorsOnly
    gcc -shared -fPIC -O2 -o "$ROOT/stubs/unlha32/libunlha32.so" "$ROOT/stubs/unlha32/unlha32.c"
}

# The stand-in assemblies and libraries that sit beside the exe.
stand_ins() {
    cp "$MAIN_OUT"/*.dll "$1/"
    cp "$ROOT/stubs/DataVisualization/bin/Release/net48/System.Windows.Forms.DataVisualization.dll" "$1/"
    cp "$ROOT/stubs/webkit/bin/Release/net48/mono-webkit.dll" "$1/"
    cp "$ROOT/stubs/unlha32/libunlha32.so" "$1/"
}

# Lays out the main program's install place: the folder where its flat C:\mkt\... names live.
layout_main() {
    mkdir -p "$1"
    stand_ins "$1"
    cp "$MAIN_OUT/bken4.exe" "$1/C:\\mkt\\bken4.exe"
    cp "$MAIN_OUT/bken4.exe.config" "$1/C:\\mkt\\bken4.exe.config"
}

# Lays out the launcher: bken-st.exe in <folder>/setup, and the main program at the place it
# copies from, Application.StartupPath & "\bken4.exe": the flat name "setup\bken4.exe".
layout_launcher() {
    mkdir -p "$1/setup"
    stand_ins "$1"
    cp "$LAUNCHER_OUT"/bken-st.exe "$LAUNCHER_OUT"/bken-st.exe.config "$LAUNCHER_OUT"/*.dll "$ROOT/stubs/unlha32/libunlha32.so" "$1/setup/"
    cp "$MAIN_OUT/bken4.exe" "$1/setup\\bken4.exe"
}

# The update server: a copy of stubs/ftp with the main program packed as bken3.lzh, served by
# pyftpdlib on 127.0.0.1:21 as ftp.updates.example (an /etc/hosts line, HOST.md).
ftp_server() {
    export BKEN_FTP_ROOT=${BKEN_FTP_ROOT:-$ROOT/run/ftp}
    mkdir -p "$BKEN_FTP_ROOT"
    cp -r "$ROOT/stubs/ftp/reap" "$BKEN_FTP_ROOT/"
    mkdir -p "$BKEN_FTP_ROOT/reap/filp/bken3/bken3-txt"
    mono "$ROOT/stubs/site/bin/Release/net48/site-standin.exe" --lzh "$BKEN_FTP_ROOT/reap/filp/bken3/bken3-lzh/bken3.lzh" bken4.exe "$MAIN_OUT/bken4.exe"
    mkdir -p /mkt && ln -sf "$ROOT/stubs/browser/bken4.exe" /mkt/bken4.exe
    grep -q "ftp.updates.example" /etc/hosts || echo "127.0.0.1 ftp.updates.example" >>/etc/hosts
    pkill -f "pyftpdlib -i 127.0.0.1 -p 21" || true
    /usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 21 -d "$BKEN_FTP_ROOT" -u YOUR_FTP_USER -P YOUR_FTP_PASSWORD -w \
        >"${TMPDIR:-/tmp}/ftp-standin.log" 2>&1 &
    sleep 1
}

services() {
    if [ -z "${DISPLAY:-}" ]; then
        export DISPLAY=:${XVFB_DISPLAY:-97}
        pgrep -f "Xvfb $DISPLAY" >/dev/null || { Xvfb "$DISPLAY" -screen 0 1280x1024x24 >/dev/null 2>&1 & sleep 1; }
    fi
    if ! (exec 3<>/dev/tcp/127.0.0.1/"$SITE_PORT") 2>/dev/null; then
        "${FAKE[@]}" mono "$ROOT/stubs/site/bin/Release/net48/site-standin.exe" "$SITE_PORT" >"${TMPDIR:-/tmp}/site-standin-$SITE_PORT.log" 2>&1 &
        sleep 1
    fi
    export http_proxy=http://127.0.0.1:$SITE_PORT
}

case "${1:-}" in
    build) build ;;
    test)
        # The tests run at 13:00 today (Debian's faketime), the site stand-in with them, so that
        # the morning's races have results and the afternoon's have not; the tests of category
        # Evening run again at 21:30, when the day's results are recorded.
        build
        stand_ins "$ROOT/tests/bin/Release/net48"
        SITE_PORT=18081 FAKE=(faketime -f "@$(date +%F) 13:00:00")
        services
        export BKEN_FTP_ROOT=$ROOT/tests/bin/Release/net48/ftp
        ftp_server
        layout_launcher "$ROOT/tests/bin/Release/net48/launcher"
        nunit=(mono "$(ls -d ~/.nuget/packages/nunit.consolerunner/3.16.3/tools)/nunit3-console.exe"
            "$ROOT/tests/bin/Release/net48/Tests.dll" --inprocess --noresult --labels=Before)
        "${FAKE[@]}" "${nunit[@]}" --where "cat != Evening" "${@:2}"
        faketime -f "@$(date +%F) 21:30:00" "${nunit[@]}" --where "cat == Evening" "${@:2}" ;;
    main)
        HOME_DIR=${BKEN_HOME:-$ROOT/run/main}
        layout_main "$HOME_DIR"
        services
        cd "$HOME_DIR" && exec mono 'C:\mkt\bken4.exe' ;;
    launcher)
        HOME_DIR=${BKEN_HOME:-$ROOT/run/launcher}
        layout_launcher "$HOME_DIR"
        ftp_server
        services
        cd "$HOME_DIR" && exec mono setup/bken-st.exe ;;
    *) sed -n '2,8p' "$0"; exit 2 ;;
esac
