#!/usr/bin/env bash
# Installs what a new machine lacks, builds, starts PostgreSQL and the SQL Server stand-in,
# runs the tests under Xvfb, and stops what it started. Exits non-zero on any failure.
set -euo pipefail
cd "$(dirname "$0")/.."
need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
ls /usr/lib/postgresql/*/bin/initdb >/dev/null 2>&1 || need+=(postgresql)
if [ ${#need[@]} -gt 0 ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
if [ -f stubs/SqlServer/start.sh ]; then
    bash stubs/SqlServer/start.sh
    trap 'bash stubs/SqlServer/stop.sh || true' EXIT
fi
export MONO_IOMAP=all
xvfb-run -a dotnet test tests/ObleRo.Tests.vbproj
