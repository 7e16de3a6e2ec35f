#!/usr/bin/env bash
# Starts the stand-in hosts (stubs/Hosts: SQL Server on 127.0.0.1:14330, HTTP on 127.0.0.1:18080)
# in the background on the database file given (default data/prinora.db), unless they already
# answer, and waits until both ports accept connections.
cd "$(dirname "$0")/.."
db="${1:-data/prinora.db}"
mkdir -p "$(dirname "$db")"
if ! (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null; then
  nohup dotnet stubs/Hosts/bin/Debug/net10.0/Hosts.dll --db "$db" --schema src/Database/schema.sql \
    > "${db%.db}-hosts.log" 2>&1 &
  echo $! > "${db%.db}-hosts.pid"
fi
for i in $(seq 1 100); do
  (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null && (exec 3<>/dev/tcp/127.0.0.1/18080) 2>/dev/null && exit 0
  sleep 0.2
done
echo "the stand-in hosts did not start; see ${db%.db}-hosts.log" >&2
exit 1
