#!/usr/bin/env bash
# ./run.sh test                                  builds and runs the tests
# ./run.sh print STORE DATE SERIES NUMBER [FILE]  prints a bill's invoice (DATE as yyyy-MM-dd)
set -euo pipefail
cd "$(dirname "$0")"

if ! command -v mono >/dev/null; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q mono-devel
fi
if ! pg_lsclusters -h | grep online >/dev/null; then
    rm -f /var/run/postgresql/.s.PGSQL.5432.lock  # left by a server that was killed
    pg_ctlcluster 15 main start
fi
su postgres -c "psql -q -c \"ALTER ROLE postgres PASSWORD 'postgres'\""
export PGPASSWORD=postgres

case "${1:-}" in
test)
    dotnet test tests
    ;;
print)
    shift
    if ! psql -h localhost -U postgres -lqtA | cut -d'|' -f1 | grep -x shopaid >/dev/null; then
        psql -h localhost -U postgres -q -c "CREATE DATABASE shopaid"
        psql -h localhost -U postgres -d shopaid -q -v ON_ERROR_STOP=1 -f src/Schema.sql -f stubs/SampleBill.sql
    fi
    built=$(dotnet build example -v q -nologo -clp:ErrorsOnly) || { echo "$built" >&2; exit 1; }
    mono example/bin/Debug/net48/Example.exe "$@"
    ;;
*)
    echo "usage: ./run.sh test | ./run.sh print STORE DATE SERIES NUMBER [FILE]" >&2
    exit 2
    ;;
esac
