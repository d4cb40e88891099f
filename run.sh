#!/usr/bin/env bash
# Builds the program, its tests and the stand-ins in stubs/, starts the stand-ins in the background (stopped on exit),
# then runs every test (./run.sh test) or starts the program (./run.sh start).
set -euo pipefail
cd "$(dirname "$0")"
for project in stubs/SqlServerStandIn stubs/TranslatorStandIn tests; do
    dotnet build "$project" -nologo -v quiet
done

# The stand-ins listen where App.config points the program; the tests get a database of their own.
port=$(grep -o '127\.0\.0\.1,[0-9]*' src/App.config | head -n 1 | cut -d, -f2)
endpoint=$(grep -o 'http://127\.0\.0\.1:[0-9]*' src/App.config | head -n 1)/
database=VNA_Production_Slots.db
[ "${1:-}" = test ] && database=$(mktemp -d)/VNA_Production_Slots.db
dotnet stubs/SqlServerStandIn/bin/Debug/net10.0/SqlServerStandIn.dll "$port" "$database" src/Rider_Stacker_Sales_Tool_Translation.sql &
sql_server=$!
dotnet stubs/TranslatorStandIn/bin/Debug/net10.0/TranslatorStandIn.dll "$endpoint" &
translator=$!
trap 'kill $sql_server $translator ${xvfb:-}' EXIT
for attempt in $(seq 100); do
    (echo > "/dev/tcp/127.0.0.1/$port") 2> /dev/null && curl -s -o /dev/null "$endpoint" && break
    sleep 0.2
done

# Windows under an Xvfb of their own, on a display it picks, for the tests and where there is no display; it is tried
# three times, and its messages are shown if it never starts.
if [ "${1:-}" = test ] || [ -z "${DISPLAY:-}" ]; then
    display_number=$(mktemp)
    for attempt in 1 2 3; do
        Xvfb -displayfd 3 -nolisten tcp -screen 0 1600x900x24 3> "$display_number" 2> "$display_number.log" &
        xvfb=$!
        while [ ! -s "$display_number" ] && kill -0 "$xvfb" 2> /dev/null; do sleep 0.1; done
        [ -s "$display_number" ] && break
    done
    [ -s "$display_number" ] || { cat "$display_number.log" >&2; echo "Xvfb did not start" >&2; exit 1; }
    export DISPLAY=:$(cat "$display_number")
fi
export MONO_IOMAP=all
case "${1:-}" in
    test)
        packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
        mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
            tests/bin/Debug/net48/SalesToolLanguage.Tests.dll -parallel none ;;
    start)
        mono src/bin/Debug/net48/SalesToolLanguage.exe ;;
    *)
        echo "usage: ./run.sh test|start" >&2
        exit 2 ;;
esac
