#!/usr/bin/env bash
# Starts Tap Manager (cyroRex.exe) under Mono with the stand-ins of stubs/: builds what is missing,
# starts the SQL Server stand-in on 127.0.0.1 (schema plus a small example) and lays out an example
# Tap clock, then runs the program, under xvfb-run when there is no display. The program asks for
# its data folder, then for its licence number: the licence check stays in force, and the
# registration dialog keeps OK disabled for every number that is no valid licence; Cancel ends
# the program. What it makes stays in ./run (or $TAPMGR_RUN):
#   run/data        an empty folder to choose when the program asks for its data folder
#   run/clock.state the example clock (stubs/TapClock/TapClock.c describes the format)
#   run/db          the stand-in's databases
#   run/cyroRex     a copy of the Mono runtime under the program's name (see the end)
#   ./start.sh              starts with the example clock attached
#   ./start.sh --no-clock   starts with no clock attached
set -euo pipefail
cd "$(dirname "$0")"
bin=cyroRex/bin/Debug/net48
sql=stubs/SqlServerStandIn/bin/Debug/net48/SqlServerStandIn.exe
run=${TAPMGR_RUN:-$PWD/run}
for f in "$bin/cyroRex.exe" "$bin/libTapClock.so" "$bin/Check for ZalvaRex Tap Manager 5 Updates.exe" "$sql"; do
    [ -e "$f" ] || { ./build.sh; break; }
done
mkdir -p "$run/data" "$run/db"

# The SQL Server stand-in on a free port; schema and example are loaded into a new database only.
port=$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
if [ ! -e "$run/db/tpData.sqlite" ]; then
    mono "$sql" --script "$run/db" tpData database/tpData.sql
    mono "$sql" --script "$run/db" tpData database/example.sql
fi
mono "$sql" "$port" "$run/db" &
sqlpid=$!
trap 'kill $sqlpid 2>/dev/null' EXIT
for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done

# The example clock: a few punches of the example employees yesterday, none collected yet.
if [ ! -e "$run/clock.state" ]; then
    day=$(date -d yesterday +%Y-%m-%d)
    cat > "$run/clock.state" <<EOF
part=2880
serial=000519
mfgdate=2016-03-15 10:00
firmware=01.05
name=Front Door
jobsite=1
time=$(date +'%y-%m-%d %H:%M:%S')
setat=$(date +%s)
head=4
tail=0
punch=0,IN,00000ABC123401,$day 07:58
punch=1,IN,00000DEF567801,$day 08:03
punch=2,OUT,00000ABC123401,$day 16:31
punch=3,OUT,00000DEF567801,$day 17:02
EOF
fi
if [ "${1:-}" = "--no-clock" ]; then unset TAPCLOCK_STATE; else export TAPCLOCK_STATE="$run/clock.state"; fi

# MONO_IOMAP lets the program's backslash paths work. The program refuses a second start when
# another process bears its name; Mono names every other process after its executable file, so
# the program runs through a copy of the runtime named cyroRex.
export MONO_IOMAP=all
[ -e "$run/cyroRex" ] || cp "$(readlink -f "$(command -v mono)")" "$run/cyroRex"
cd "$bin"
if [ -n "${DISPLAY:-}" ]; then "$run/cyroRex" cyroRex.exe; else xvfb-run -a "$run/cyroRex" cyroRex.exe; fi
