# Starts what the program needs from stubs/: PostgreSQL and the SQL Server stand-in on localhost:1433.
# Sourced by scripts/test.sh and scripts/start.sh; stops what it started when the caller exits.
# Arguments go to the stand-in (--reset: the colavirtual database made anew from db/ and the sample rows).
raiz="$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)"
if ! pg_lsclusters -h 2>/dev/null | grep -q online; then
  pg_ctlcluster 15 main start
  pg_iniciado=1
fi
su postgres -c "psql -tAc \"SELECT 1 FROM pg_roles WHERE rolname='$(id -un)'\"" | grep -q 1 \
  || su postgres -c "createuser -s $(id -un)"
dotnet build "$raiz/stubs/sqlserver" -v q -nologo >/dev/null
registro="$(mktemp)"
dotnet run --no-build --project "$raiz/stubs/sqlserver" -- "$@" >"$registro" 2>&1 &
standin=$!
detener() {
  kill "$standin" 2>/dev/null; wait "$standin" 2>/dev/null || true
  [ -n "${pg_iniciado:-}" ] && pg_ctlcluster 15 main stop
  rm -f "$registro"
}
trap detener EXIT
for _ in $(seq 1 120); do
  grep -q "listening" "$registro" && break
  kill -0 "$standin" 2>/dev/null || { cat "$registro"; exit 1; }
  sleep 0.5
done
grep -q "listening" "$registro" || { cat "$registro"; exit 1; }
