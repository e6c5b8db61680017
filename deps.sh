# Sourced by test.sh and run.sh: installs the Debian packages the build and the program need, when missing.
need=()
for p in mono-complete xvfb xauth libsqlite3-0 xdg-utils fonts-dejavu-core poppler-utils bc; do
    dpkg -s "$p" >/dev/null 2>&1 || need+=("$p")
done
if [ ${#need[@]} -gt 0 ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
