#!/usr/bin/env bash
# Stand-in for the lighting processor device: start script. It builds the stand-in
# (ProcessorStub/, run with mono) and the pty shim (ptyshim.c, for LD_PRELOAD) into build/
# when they are missing or older than their sources, then links a pty at $PROCESSOR_LINK
# (default /dev/ttyUSB0) to the stand-in with socat, in the background, and prints the link
# and LD_PRELOAD=<shim>.
#   start-processor.sh [--single | --gateway 1,3]   start (a running one is stopped first)
#   start-processor.sh stop                         stop it and remove the link
set -euo pipefail
here="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
build="$here/build"
link="${PROCESSOR_LINK:-/dev/ttyUSB0}"
pidfile="$build/processor.pid"
shim="$build/ptyshim.so"
exe="$build/stub/ProcessorStub.exe"
log="$build/processor.log"

stop() {
    if [[ -f $pidfile ]]; then
        local pid
        pid="$(cat "$pidfile")"
        # socat was started with setsid, so its process group holds it and the stand-in.
        kill -TERM -- "-$pid" 2>/dev/null || true
        for _ in $(seq 50); do kill -0 "$pid" 2>/dev/null || break; sleep 0.1; done
        if [[ -f $build/processor.link && -L $(cat "$build/processor.link") ]]; then
            rm -f "$(cat "$build/processor.link")"
        fi
        rm -f "$pidfile" "$build/processor.link"
    fi
}

if [[ ${1:-} == stop ]]; then
    stop
    exit 0
fi
stop
mkdir -p "$build"

if [[ ! -f $shim || $here/ptyshim.c -nt $shim ]]; then
    gcc -shared -fPIC -o "$shim" "$here/ptyshim.c" -ldl
fi
if [[ ! -f $exe || -n $(find "$here/ProcessorStub" -maxdepth 1 \( -name '*.vb' -o -name '*.vbproj' \) -newer "$exe") ]]; then
    if ! dotnet build "$here/ProcessorStub/ProcessorStub.vbproj" -c Release -o "$build/stub" >"$build/build.log" 2>&1; then
        tail -20 "$build/build.log" >&2
        exit 1
    fi
    touch "$exe"
fi

# socat splits its address on commas, so commas in the arguments are escaped.
args="$*"
[[ -L $link ]] && rm -f "$link"
nohup setsid socat "PTY,link=$link,raw,echo=0" "EXEC:mono $exe ${args//,/\\,}" </dev/null >"$log" 2>&1 &
echo $! >"$pidfile"
echo "$link" >"$build/processor.link"

# Wait until the stand-in says it is ready (it writes a line to stderr, which socat logs).
for _ in $(seq 100); do
    if [[ -L $link ]] && grep -q "ProcessorStub ready" "$log"; then
        echo "PROCESSOR_LINK=$link"
        echo "LD_PRELOAD=$shim"
        exit 0
    fi
    kill -0 "$(cat "$pidfile")" 2>/dev/null || break
    sleep 0.1
done
echo "the processor stand-in did not start:" >&2
cat "$log" >&2
stop
exit 1
