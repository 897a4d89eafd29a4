# Sourced by start.sh and test.sh: builds the stand-ins, gives Mono what the program expects of a
# Windows machine and starts the stand-in server (127.0.0.1:8002) and the support FTP (:7070).
raiz=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
servidor=$raiz/stubs/Servidor/bin/Debug/net48
[ -f "$servidor/Servidor.exe" ] || dotnet build -v q "$raiz/stubs/Servidor/Servidor.vbproj" >/dev/null || return 1
[ -f "$raiz/stubs/7z/bin/Debug/net48/7z.exe" ] || dotnet build -v q "$raiz/stubs/7z/7z.vbproj" >/dev/null || return 1
chmod +x "$raiz/stubs/7z/bin/Debug/net48/7z.exe"   # Mono starts a managed .exe found on PATH only when it is executable
export PATH=$raiz/stubs/7z/bin/Debug/net48:$PATH MONO_IOMAP=all
# The product photos come from images.example (funcoes.BaixarImagem): this machine serves them.
grep -q "images\.example" /etc/hosts || echo "127.0.0.1 images.example" >> /etc/hosts
# The CPU name PegaInfoMaquina reads from HKLM, written into Mono's registry.
cpu=/etc/mono/registry/LocalMachine/hardware/description/system/centralprocessor/0
if [ ! -f $cpu/values.xml ]; then
  mkdir -p $cpu
  printf '<values>\n<value name="ProcessorNameString"\ntype="string">%s</value>\n</values>\n' \
    "$(grep -m1 'model name' /proc/cpuinfo | cut -d: -f2- | sed 's/^ //')" > $cpu/values.xml
fi
escuta() { (exec 3<>/dev/tcp/127.0.0.1/$1) 2>/dev/null; }
iniciados=()
if ! escuta 8002; then
  mono "$servidor/Servidor.exe" "$servidor/dados" > /tmp/elnonix-servidor.log 2>&1 &
  iniciados+=($!)
  for i in $(seq 50); do escuta 8002 && break; sleep 0.2; done
fi
if ! escuta 7070; then
  mkdir -p "$servidor/dados/ftp/suporte"
  /usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 7070 -w -u suporte -P suporte123 -d "$servidor/dados/ftp" > /tmp/elnonix-ftp.log 2>&1 &
  iniciados+=($!)
  for i in $(seq 50); do escuta 7070 && break; sleep 0.2; done
fi
trap '[ ${#iniciados[@]} -gt 0 ] && kill ${iniciados[@]} 2>/dev/null' EXIT
