#!/usr/bin/env bash
# Runs a command with this machine's stand-ins (see README.md): the sound card (a null ALSA
# device), the modem-line shim that lets Mono's SerialPort open the relay board stand-in's
# pseudo-terminal, and an X display (Xvfb) when none is set.
set -e
stubs=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$stubs/relay-board/bin"
gcc -shared -fPIC -o "$stubs/relay-board/bin/modemlines.so" "$stubs/relay-board/modemlines.c" -ldl
export ALSA_CONFIG_PATH=/usr/share/alsa/alsa.conf:$stubs/sound-card/asound.conf
export LD_PRELOAD=$stubs/relay-board/bin/modemlines.so
if [ -z "${DISPLAY:-}" ]; then
  display=:$((90 + RANDOM % 100))
  Xvfb "$display" -screen 0 1280x1024x24 >/dev/null 2>&1 &
  xvfb=$!
  trap 'kill $xvfb 2>/dev/null' EXIT
  export DISPLAY=$display
  sleep 2
fi
"$@"
