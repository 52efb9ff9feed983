#!/bin/bash
# Starts the built program under Mono with the given arguments (year, assessee no, form).
# Mono names another running program after its runtime's file, so the runtime is run from a copy
# named PrivaTor beside the program: then the program's single-instance check sees other copies.
# stubs/ is put on the PATH for the explorer stand-in; the forms read dates day first (dd/MM/yyyy),
# so the culture is en-GB.
root="$(cd "$(dirname "$0")/.." && pwd)"
bin="$root/src/bin/Debug/net48"
[ -x "$bin/PrivaTor" ] || cp "$(readlink -f "$(command -v mono)")" "$bin/PrivaTor"
PATH="$root/stubs:$PATH" MONO_IOMAP=all LANG=en_GB.UTF-8 exec "$bin/PrivaTor" "$bin/PrivaTor.exe" "$@"
