# Shared by test.sh and start.sh: installs what the program needs, builds it, starts the SQL
# Server stand-in.
set -euo pipefail
ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
cd "$ROOT"
export MONO_IOMAP=all
LOGINS="admin:secret clerk:secret"

install_and_build() {
    local need=""
    for p in mono-devel xvfb xauth fonts-thai-tlwg; do dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"; done
    if [ -n "$need" ]; then
        apt-get update -qq
        DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
    fi
    # The linked-server names that BCR03_LOCK connects to are this machine.
    grep -q "db-nava.example" /etc/hosts || echo "127.0.0.1 db-nava.example db-sri.example" >> /etc/hosts
    dotnet build stubs/SqlServer -c Release -v q -nologo
    dotnet build "$@" -v q -nologo
}

# start_server DATA_FOLDER [seed.sql ...]: the stand-in on 127.0.0.1:1433, waits until it listens.
start_server() {
    local data=$1; shift
    dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll "$data" \
        TORTETIX_WELLGROW=db/site.sql TORTETIX_NAVA=db/site.sql TORTETIX_SRI=db/site.sql \
        CS_SALARY=db/CS_SALARY.sql $LOGINS "$@" > "$data.log" 2>&1 &
    SERVER_PID=$!
    for _ in $(seq 1 100); do
        grep -q "listening" "$data.log" 2>/dev/null && return 0
        kill -0 "$SERVER_PID" 2>/dev/null || break
        sleep 0.2
    done
    cat "$data.log"; echo "the SQL Server stand-in did not start" >&2; return 1
}
