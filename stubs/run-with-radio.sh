#!/usr/bin/env bash
# Stand-in runner, not part of the program: runs SMP328U04 under Mono against the radio stand-in.
# Builds ptyserial.so, Radio and Launcher (into $STUBS_BUILD, default /tmp/smp328u04-stubs), makes
# the cable with socat ($RADIO_PC_TTY, default /dev/ttyUSB0 <-> radio end), starts the radio on its
# image ($RADIO_IMAGE, default stubs/radio.img, made at the first write), runs the program through
# the launcher with ptyserial.so preloaded (xvfb-run when there is no display), stops radio and socat.
# Usage: stubs/run-with-radio.sh [path/to/SMP328U04.exe [program arguments]]
set -euo pipefail
stubs=$(cd "$(dirname "$0")" && pwd)
build=${STUBS_BUILD:-/tmp/smp328u04-stubs}
program=$(realpath "${1:-$stubs/../src/bin/Debug/net48/SMP328U04.exe}")
shift || true
image=${RADIO_IMAGE:-$stubs/radio.img}
pc_tty=${RADIO_PC_TTY:-/dev/ttyUSB0}  # the program lists /dev/ttyS* and /dev/ttyUSB*
radio_tty=$build/radio-tty

mkdir -p "$build"
gcc -shared -fPIC -o "$build/ptyserial.so" "$stubs/ptyserial.c" -ldl
for p in Radio Launcher; do
  [ "$build/$p.exe" -nt "$stubs/$p/$p.vb" ] || dotnet build "$stubs/$p/$p.vbproj" -c Release -o "$build" \
    > "$build/$p.log" || { cat "$build/$p.log"; exit 1; }
done

pids=()
trap 'kill "${pids[@]}" 2>/dev/null || true' EXIT
trap 'exit 1' INT TERM
socat pty,raw,echo=0,link=$pc_tty pty,raw,echo=0,link=$radio_tty &
pids+=($!)
for _ in $(seq 50); do [ -e $pc_tty ] && [ -e "$radio_tty" ] && break; sleep 0.1; done
mono "$build/Radio.exe" "$radio_tty" "$image" &
pids+=($!)

run=(env LD_PRELOAD="$build/ptyserial.so" MONO_IOMAP=all mono "$build/Launcher.exe" "$program" "$@")
if [ -z "${DISPLAY:-}" ]; then xvfb-run -a "${run[@]}"; else "${run[@]}"; fi
