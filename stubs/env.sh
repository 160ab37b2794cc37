# Shared by test.sh and run.sh: installs what a fresh Debian machine lacks and starts the
# SQL Server stand-in (stubs/SqlServer) on 127.0.0.1:1433.
need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v xvfb-run >/dev/null || need+=(xvfb)
command -v xauth >/dev/null || need+=(xauth)
[ -e /usr/lib/x86_64-linux-gnu/gssntlmssp/gssntlmssp.so ] || need+=(gss-ntlmssp)
if [ ${#need[@]} -gt 0 ]; then
    apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi

DB_LOGIN="YOUR_DB_USER:YOUR_DB_PASSWORD"

start_sqlserver() {
    [ -f stubs/SqlServer/SqlServer.vbproj ] || return 0
    dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q -o build/SqlServer
    mkdir -p "$1"
    dotnet build/SqlServer/SqlServer.dll --port 1433 --data "$1" --login "$DB_LOGIN" \
        --init BusinessMaster=db/schema.sql,db/seed.sql &
    SQLSERVER_PID=$!
    trap 'kill $SQLSERVER_PID 2>/dev/null' EXIT
    for _ in $(seq 1 100); do
        (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && return 0
        sleep 0.2
    done
    echo "SQL Server stand-in did not start" >&2
    return 1
}

# Windows sign-in (the program's first-run server check uses Integrated Security): Mono's client
# sends it through gss-ntlmssp with the credentials named here; the stand-in accepts it.
export NTLM_USER_FILE="${NTLM_USER_FILE:-$(mktemp)}"
[ -s "$NTLM_USER_FILE" ] || echo "WORKGROUP:tester:tester" > "$NTLM_USER_FILE"
