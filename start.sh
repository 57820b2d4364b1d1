#!/usr/bin/env bash
# Starts Tap Manager (cyroRex.exe) under Mono with the stand-ins of stubs/: builds what is missing,
# starts the SQL Server stand-in on 127.0.0.1 (schema plus a small example), lays out an example
# data folder (tpConfiguration.xml) and an example Tap clock, then runs the program, under
# xvfb-run when there is no display. What it makes stays in ./run (or $TAPMGR_RUN):
#   run/data        the data folder to choose when the program asks for one
#   run/clock.state the example clock (stubs/TapClock/TapClock.c describes the format)
#   run/db          the stand-in's databases
#   ./start.sh              starts with the example clock attached
#   ./start.sh --no-clock   starts with no clock attached
set -euo pipefail
cd "$(dirname "$0")"
bin=001_cyroRex/src/bin/Debug/net48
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

# tpConfiguration.xml as DataPath.WriteConfigurationFile writes it. The licence number is no
# valid key: with this file present the program reads none at start.
d="$run/data"
cat > "$d/tpConfiguration.xml" <<EOF
<?xml version="1.0" encoding="utf-8" standalone="yes"?>
<configuration>
  <LicenseNumber>EXAMPLE-0000</LicenseNumber>
  <dbConnectionString>Server=127.0.0.1,$port;Initial Catalog=tpData;User ID=tap;Password=tap</dbConnectionString>
  <TmpPath>$d/tmp</TmpPath>
  <USBExportPath>$d/USB Export File</USBExportPath>
  <USBImportPath>$d/Import Files</USBImportPath>
  <OrphanPath>$d/Orphans</OrphanPath>
  <VetroArchivePath>$d/Vetro/Archive</VetroArchivePath>
  <ExtremeArchivePath>$d/Extreme Blue/Archive</ExtremeArchivePath>
  <HolidayListFile>$d/tmp/HolidaysNew.csv</HolidayListFile>
  <AssignedLocation></AssignedLocation>
  <ServiceDebug></ServiceDebug>
</configuration>
EOF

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

export MONO_IOMAP=all
cd "$bin"
if [ -n "${DISPLAY:-}" ]; then mono cyroRex.exe; else xvfb-run -a mono cyroRex.exe; fi
