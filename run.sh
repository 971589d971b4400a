#!/usr/bin/env bash
# Builds everything and starts the stand-in for SQL Server (stubs/SqlServerStub) on the port of the
# program's config. Then "./run.sh" starts the program on the database file that the config points
# at, and "./run.sh test" runs the tests on a fresh database file. Xvfb gives a display where there is none.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build CadastroClientes.slnx -nologo -v q
bin=001_CadastroClientes/src/bin/Debug/net48
setting=$(grep -o 'Data Source=[^<]*' $bin/CadastroClientes.exe.config)
host=$(sed 's/^Data Source=\([^,;]*\).*/\1/' <<< "$setting")
port=$(sed 's/^Data Source=[^,;]*,\([0-9]*\).*/\1/' <<< "$setting")
if [ "${1:-}" = test ]; then
  database=$(mktemp -u --suffix=.db)
else
  database=$bin/$(sed 's/.*AttachDbFilename=\([^;]*\).*/\1/' <<< "$setting")
fi
dotnet stubs/SqlServerStub/bin/Debug/net10.0/SqlServerStub.dll "$port" "$database" 001_CadastroClientes/src/Cadastro.sql &
stub=$!
trap 'kill $stub; if [ "${1:-}" = test ]; then rm -f "$database"; fi' EXIT
until (: < /dev/tcp/"$host"/"$port") 2>/dev/null; do kill -0 $stub; sleep 0.2; done
export MONO_WINFORMS_XIM_STYLE=disabled # Mono's X input method support crashes on a key press under Xvfb
display=()
[ -n "${DISPLAY:-}" ] || display=(xvfb-run -a)
if [ "${1:-}" = test ]; then
  "${display[@]}" dotnet test tests/CadastroClientes.Tests --no-build
else
  "${display[@]}" mono $bin/CadastroClientes.exe
fi
