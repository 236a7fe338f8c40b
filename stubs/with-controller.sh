#!/usr/bin/env bash
# Runs a command with the controller stand-in (FocuserController/, in place of the real focuser and
# rotator controller) on /dev/ttyUSB0, in a private mount namespace whose /dev holds only that port
# and the few devices a program needs: the machine's own /dev/ttyS0 is its console and is never seen.
# Usage: bash stubs/with-controller.sh COMMAND [ARG...]   (as root; needs mono, socat, unshare)
set -eu
here=$(cd "$(dirname "$0")" && pwd)
exe="$here/FocuserController/bin/Debug/net48/FocuserController.exe"
[ -f "$exe" ] || dotnet build "$here/FocuserController" -v q -nologo >/dev/null
if [ -z "${WITH_CONTROLLER_INSIDE:-}" ]; then
  exec env WITH_CONTROLLER_INSIDE=1 unshare -m bash "$0" "$@"
fi
# Mono's SerialPort sets DTR/RTS, which a pty refuses: set_signal becomes a call that succeeds.
# Its discard of the output loses, on a pty, bytes already written: discard_buffer becomes a call
# that waits for the output, and the stand-in drops the replies left unread instead.
export MONO_CONFIG=$(mktemp)
sed 's|<configuration>|<configuration>\n\t<dllmap dll="MonoPosixHelper"><dllentry dll="libc.so.6" name="set_signal" target="abs"/><dllentry dll="libc.so.6" name="discard_buffer" target="tcdrain"/></dllmap>|' \
  /etc/mono/config > "$MONO_CONFIG"
export FOCUSER_CONTROLLER="$exe"
mount --make-rprivate /
dev=$(mktemp -d)
mount -t tmpfs tmpfs "$dev"
for d in null zero random urandom full tty; do touch "$dev/$d"; mount --bind "/dev/$d" "$dev/$d"; done
mkdir "$dev/pts" "$dev/shm"
mount -t devpts -o newinstance,ptmxmode=0666 devpts "$dev/pts"
ln -s pts/ptmx "$dev/ptmx"
mount --bind /dev/shm "$dev/shm"
ln -s /proc/self/fd "$dev/fd"
mount --move "$dev" /dev
socat pty,raw,echo=0,link=/dev/ttyUSB0 EXEC:"mono $exe 20 /dev/ttyUSB0" &
trap 'kill $! 2>/dev/null' EXIT
for _ in $(seq 50); do [ -e /dev/ttyUSB0 ] && break; sleep 0.1; done
"$@"
