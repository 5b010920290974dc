#!/usr/bin/env bash
# Starts the stand-ins for the vendor's servers and returns once they listen:
#   - the update server updates.vendor.example: Debian's pyftpdlib on port 21 serving DIR, where
#     the update files are first written if missing (grain scale 3301 version 6 with the image
#     3301_6.BIN, software 1201 version 13 with the Intel HEX file 1201_13.HEX made from 1201_13.BIN);
#   - the customer-service server service.vendor.example: service_server.py on port 5050, answering
#     grain service; what it prints goes to DIR/service.log.
# Both host names are pointed at this machine in /etc/hosts. The servers' process ids go to
# DIR/servers.pid.
#   usage: servers.sh DIR
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dir=$1
mkdir -p "$dir"
cd "$dir"
if [ ! -e 3301.SCL ]; then
  python3 "$here/make_tester.py" image 3301_6.BIN --grain-model 3301 --grain-version 6 \
    --grain WHEAT:0:0:13.0 --grain BARLEY:0:0:11.0 --grain CORN:0:0:15.0 --grain OATS:0:0:12.0
  printf '3301\n6\n3301_6.BIN\n' > 3301.SCL
fi
if [ ! -e 1201.SFW ]; then
  python3 -c 'import sys; sys.stdout.buffer.write(bytes(range(256)) * 8)' > 1201_13.BIN
  objcopy -I binary -O ihex 1201_13.BIN 1201_13.HEX
  printf '1201\n13\n1201_13.HEX\n' > 1201.SFW
fi
for host in updates.vendor.example service.vendor.example; do
  grep -q "[[:space:]]$host\$" /etc/hosts || echo "127.0.0.1 $host" >> /etc/hosts
done
/usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 21 -d . -u '<FTP_USERNAME>' -P '<FTP_PASSWORD>' \
  > ftp.log 2>&1 &
echo $! > servers.pid
python3 -u "$here/service_server.py" 5050 --answer grain > service.log 2>&1 &
echo $! >> servers.pid
for port in 21 5050; do
  for try in $(seq 50); do
    (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && break
    sleep 0.2
  done
done
