# Sourced by test.sh and start.sh: the settings the programs run with here, and the help server stand-in.
top=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
help_port=8931
export MONO_IOMAP=all LD_LIBRARY_PATH="$top/stubs/user32${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
export DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
start_help_server() {
  # The programs' fixed help URLs reach the stand-in through the proxy setting that Mono's WebClient honours.
  if ! (exec 3<>/dev/tcp/127.0.0.1/$help_port) 2>/dev/null; then
    mono "$top/stubs/HelpServer/bin/Debug/net48/HelpServer.exe" "$top/stubs/help" $help_port >/dev/null &
    help_server=$!
    trap 'kill $help_server 2>/dev/null' EXIT
    for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/$help_port) 2>/dev/null && break; sleep 0.1; done
  fi
  export http_proxy=http://127.0.0.1:$help_port
}
