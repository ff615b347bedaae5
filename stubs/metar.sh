#!/usr/bin/env bash
# Stand-ins for the two METAR servers, which can't be reached here, on this machine:
# NOAA's FTP server is Debian's pyftpdlib serving this folder, where data/ lies (anonymous,
# read-only), and VATSIM's metar.php is VatsimMetar/. A hosts line points both names at 127.0.0.1.
# Usage: bash stubs/metar.sh start | stop
set -e
cd "$(dirname "$0")"
case "$1" in
start)
    if ! /usr/bin/python3 -c 'import pyftpdlib' 2>/dev/null || ! command -v mono >/dev/null; then
        apt-get update
        DEBIAN_FRONTEND=noninteractive apt-get install -y python3-pyftpdlib mono-devel
    fi
    if ! grep -q 'tgftp.nws.noaa.gov' /etc/hosts || ! grep -q 'usa-s1.vatsim.net' /etc/hosts; then
        echo '127.0.0.1 tgftp.nws.noaa.gov usa-s1.vatsim.net' >> /etc/hosts
    fi
    dotnet build -v q VatsimMetar
    /usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 21 -d . > ftp.log 2>&1 &
    echo $! > ftp.pid
    mono VatsimMetar/bin/Debug/net48/VatsimMetar.exe data/observations/metar/stations > vatsim.log 2>&1 &
    echo $! > vatsim.pid
    for port in 21 80; do
        for i in $(seq 50); do
            (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null && break
            sleep 0.2
        done
    done
    ;;
stop)
    kill $(cat ftp.pid vatsim.pid) 2>/dev/null || true
    rm -f ftp.pid vatsim.pid
    ;;
esac
